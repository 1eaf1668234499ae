Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of VerfahrensKennung; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("B7B1B0AC-9385-5C8A-8978-BE48AB0DAE51")>
Public Interface IVerfahrensKennung
	
	''' <summary>
	''' The interface declares no InterfaceType, so this ComImport is dual. Member order sets the
	''' vtable slots and these DispIds serve late binding, so neither may be rearranged.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All ten parameters are optional ByRef VARIANTs, whatever their b, l or s prefix suggests.
	''' For example, a bTestDaten variable receives whatever VARIANT the callee stores, and it must
	''' be converted before use as a Boolean. Named arguments let a caller pass only the slots it
	''' needs.
	''' </summary>
	<DispId(1610743813)>
	Sub VerfahrensKennungLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bTestDaten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lVersandEinheitsTypNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sDateiName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lVerfahrensNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sPhysischerDateiName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bOhneAuftrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sDateiMuster As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sSpezifikation As Object = Nothing)
	''' <summary>
	''' The four parameters are optional ByRef VARIANTs that the callee may write.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' VerfahrensKennungSchreiben takes the last nine parameter names of VerfahrensKennungLesen in
	''' the same order, without nNummer. They are all ByVal, so nothing comes back. sSpezifikation
	''' has no separate property among this interface's members, so here and in
	''' VerfahrensKennungLesen it is set and read only as a parameter.
	''' </summary>
	<DispId(1610743815)>
	Sub VerfahrensKennungSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bTestDaten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lVersandEinheitsTypNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sDateiName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lVerfahrensNr As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sPhysischerDateiName As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bOhneAuftrag As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sDateiMuster As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSpezifikation As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' ZeitHinzugefügt and the three properties after it are read-only BSTRs, so a caller receives
	''' text and must convert it if it needs a date.
	''' </summary>
	<DispId(1610743817)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Kennung through DateiMuster are eight read-write properties, and each one skips a DispId.
	''' For example, Kennung at 1610743821 leaves 1610743822 unused, which puts TestDaten at
	''' 1610743823. Any property inserted here must keep that spacing, or every later DispId shifts.
	''' </summary>
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' TestDaten and OhneAuftrag are typed Boolean, which marshals as VARIANT_BOOL. The matching
	''' parameters of VerfahrensKennungSchreiben are VARIANTs, so they accept any value the callee
	''' can take.
	''' </summary>
	<DispId(1610743823)>
	Property TestDaten As Boolean
	''' <summary>
	''' VersandEinheitsTypNr and VerfahrensNr are 32-bit Integers, while their l-prefixed
	''' counterparts in VerfahrensKennungLesen and VerfahrensKennungSchreiben are VARIANTs.
	''' </summary>
	<DispId(1610743825)>
	Property VersandEinheitsTypNr As Integer
	<DispId(1610743827)>
	Property DateiName As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property VerfahrensNr As Integer
	<DispId(1610743831)>
	Property PhysischerDateiName As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	Property OhneAuftrag As Boolean
	<DispId(1610743835)>
	Property DateiMuster As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Default lets obj("Name") stand for obj.Feld("Name"). As a read-write property it leaves
	''' 1610743838 unused.
	''' </summary>
	<DispId(1610743837)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743839)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743841)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743844)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments of OpenRecordSet are optional VARIANTs, and an omitted one crosses as an
	''' empty VARIANT.
	''' </summary>
	<DispId(1610743845)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743846)>
	Sub CloseRecordSet()
	<DispId(1610743847)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743848)>
	Function ObjektSchreibFelderAnzahl() As Integer
	<DispId(1610743849)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is ByRef, so the callee can overwrite the caller's string. Where is passed by value.
	''' </summary>
	<DispId(1610743853)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743854)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743855)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743856)>
	Property AbsolutePosition As Integer
	<DispId(1610743858)>
	ReadOnly Property BOF As Boolean
	''' <summary>
	''' Count is a read-only 32-bit Integer, placed between the read-only Booleans BOF and EOF.
	''' </summary>
	<DispId(1610743859)>
	ReadOnly Property Count As Integer
	<DispId(1610743860)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743861)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743862)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743863)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743864)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a read-write Single and leaves 1610743866 unused.
	''' </summary>
	<DispId(1610743865)>
	Property PercentPosition As Single
	<DispId(1610743867)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743868)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable is an Integer rather than a Boolean.
	''' </summary>
	<DispId(1610743869)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743870)>
	Function NummerZiehen() As Integer
	<DispId(1610743871)>
	Sub Edit()
	<DispId(1610743872)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743873)>
	Sub Update()
	''' <summary>
	''' Delete takes no arguments here, unlike the optional number accepted by Delete in
	''' IVerarbeitungsRegel, IVerarbeitungsStatus, IVerbindung and IVerfahren.
	''' </summary>
	<DispId(1610743874)>
	Sub Delete()
	<DispId(1610743875)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743876)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743877)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743878)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743879)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743880)>
	Sub Requery(ByVal nZeilen As Integer)
	<DispId(1610743881)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is a read-write Boolean, which marshals as VARIANT_BOOL by default on a COM
	''' interface.
	''' </summary>
	<DispId(1610743883)>
	Property NoDestroy As Boolean
	
End Interface
