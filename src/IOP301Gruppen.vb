Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of OP301Gruppen; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("B9B7D337-046A-504E-8394-7E19030E0B99")>
Public Interface IOP301Gruppen
	
	''' <summary>
	''' Parameters in this interface are written without ByVal or ByRef. Where neither keyword
	''' appears, VB.NET treats the parameter as ByVal, so these parameters pass values in only,
	''' exactly as the explicit ByVal parameters in the other interfaces do.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' ObjektIdentifikationsFelder follows the two field-list functions and returns a VARIANT like
	''' them. It moves every later DispId up by one compared with INachrichtenZusatz302.
	''' </summary>
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Every parameter is Optional ByRef VARIANT. An implementation can therefore write values back
	''' into whichever variables the caller passes, and a caller may omit any argument it does not
	''' need.
	''' </summary>
	<DispId(1610743813)>
	Sub OP301_GruppenLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef lKapitel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vHinweis As Object = Nothing)
	''' <summary>
	''' The four parameters are again Optional ByRef VARIANTs. Their names match the four read-only
	''' string properties further down, which each occupy a single DispId.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' The write counterpart takes the same values as OP301_GruppenLesen minus nNummer, all
	''' Optional ByVal. Nothing flows back to the caller, and Nummer stays read-only.
	''' </summary>
	<DispId(1610743815)>
	Sub OP301_GruppenSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal lKapitel As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal vHinweis As Object = Nothing)
	<DispId(1610743816)>
	ReadOnly Property Nummer As Integer
	<DispId(1610743817)>
	ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743818)>
	ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743819)>
	ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Kapitel is a typed Integer property, whereas lKapitel in the Lesen/Schreiben methods is
	''' passed as a VARIANT. Values of any type may arrive through those methods.
	''' </summary>
	<DispId(1610743823)>
	Property Kapitel As Integer
	<DispId(1610743825)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' Hinweis is the only read-write property of this interface typed as VARIANT, matching the
	''' vHinweis parameter of the Lesen/Schreiben pair.
	''' </summary>
	<DispId(1610743827)>
	Property Hinweis As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is not declared Default here, so callers must write obj.Feld("Name"), not obj("Name").
	''' It is still read-write and takes DispIds 1610743829 and 1610743830.
	''' </summary>
	<DispId(1610743829)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743833)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743836)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments are optional VARIANTs. Each is passed by value, because no ByRef keyword
	''' appears.
	''' </summary>
	<DispId(1610743837)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743838)>
	Sub CloseRecordSet()
	<DispId(1610743839)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743840)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' sFelder indexes this read-write property and is passed to both its getter and its setter.
	''' </summary>
	<DispId(1610743841)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is the only parameter in this interface explicitly marked ByRef outside the Lesen
	''' methods, so the call may change the caller's string.
	''' </summary>
	<DispId(1610743845)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743848)>
	Property AbsolutePosition As Integer
	<DispId(1610743850)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743851)>
	ReadOnly Property Count As Integer
	<DispId(1610743852)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743853)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743854)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743855)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743856)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a Single and read-write, so it takes two DispIds, 1610743857 and
	''' 1610743858.
	''' </summary>
	<DispId(1610743857)>
	Property PercentPosition As Single
	<DispId(1610743859)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743860)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743861)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743862)>
	Function NummerZiehen() As Integer
	<DispId(1610743863)>
	Sub Edit()
	<DispId(1610743864)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743865)>
	Sub Update()
	<DispId(1610743866)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required Integer. KennungLesen is optional in all five Move methods.
	''' </summary>
	<DispId(1610743867)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743868)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743869)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743870)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743871)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743872)>
	Sub Requery(nZeilen As Integer)
	<DispId(1610743873)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy is the last member, at DispId 1610743875, following StringRef's pair.
	''' </summary>
	<DispId(1610743875)>
	Property NoDestroy As Boolean
	
End Interface
