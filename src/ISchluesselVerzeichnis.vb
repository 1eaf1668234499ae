Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of SchluesselVerzeichnis; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("B8ACF356-548B-5D5E-93C1-2C6CFFD34CE6")>
Public Interface ISchluesselVerzeichnis
	
	''' <summary>
	''' Export takes and returns VARIANTs. If isStruktur is left out, VB passes Nothing, and interop
	''' sends Nothing as an empty VARIANT rather than as a missing-argument marker. So the callee
	''' cannot tell an omitted argument from an explicit Nothing.
	''' </summary>
	<DispId(1610743808)>
	Function Export(<MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vVorgabe is required and vDummy is optional. Both are unmarked and so travel by value, which
	''' means nothing the callee does to them comes back to the caller.
	''' </summary>
	<DispId(1610743809)>
	Sub Import(<MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
	<DispId(1610743810)>
	Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' All seven arguments are ByRef VARIANTs, so the callee can write a value back into each
	''' variable the caller passes. For any argument the caller omits, VB passes a hidden temporary,
	''' and whatever is written to it is thrown away.
	''' </summary>
	<DispId(1610743813)>
	Sub SchlüsselVerzeichnisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nSchlüsselPosition As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef nSchlüsselLänge As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef bWerteErhalten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef vSchlüsselWerte As Object = Nothing)
	''' <summary>
	''' This uses the same out-parameter pattern as SchlüsselVerzeichnisLesen, for the four values
	''' that the read-only String properties ZeitHinzugefügt to BenutzerModifiziert also expose one
	''' at a time.
	''' </summary>
	<DispId(1610743814)>
	Sub ModifikationsNachweisLesen(<MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
	''' <summary>
	''' It takes no number, in line with Nummer being read-only here. Its six by-value arguments
	''' match the last six of SchlüsselVerzeichnisLesen, in the same order.
	''' </summary>
	<DispId(1610743815)>
	Sub SchlüsselVerzeichnisSchreiben(<MarshalAs(UnmanagedType.Struct)> Optional sKennung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional nSchlüsselPosition As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional nSchlüsselLänge As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sBezeichnung As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bWerteErhalten As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional vSchlüsselWerte As Object = Nothing)
	''' <summary>
	''' Nummer sits three slots later than in the segment interfaces, because the Lesen and
	''' Schreiben methods come first. Same-named members therefore have different DispIds and vtable
	''' slots in each interface.
	''' </summary>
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
	''' <summary>
	''' Each read-write property here takes two DispIds and each read-only one takes one. For
	''' example, Kennung is 1610743821 and SchlüsselPosition is 1610743823. The ids are written out,
	''' so adding or removing an accessor means editing the following attributes by hand.
	''' </summary>
	<DispId(1610743821)>
	Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743823)>
	Property SchlüsselPosition As Integer
	<DispId(1610743825)>
	Property SchlüsselLänge As Integer
	<DispId(1610743827)>
	Property Bezeichnung As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743829)>
	Property WerteErhalten As Boolean
	<DispId(1610743831)>
	Property SchlüsselWerte As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is indexed by a field-name BSTR. It is not marked Default, so VB callers must name it
	''' explicitly, unlike the Feld of ISegmentFeldTyp and ISegmentGruppenTyp.
	''' </summary>
	<DispId(1610743833)>
	Property Feld(<MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743837)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743839)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> sSessionId As String)
	<DispId(1610743840)>
	Sub CloseObject()
	<DispId(1610743841)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
	<DispId(1610743842)>
	Sub CloseRecordSet()
	<DispId(1610743843)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743844)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is an indexed read-write property. The VARIANT index goes to both the getter and
	''' the setter, and because the property spans two ids, Objekt continues at 1610743847.
	''' </summary>
	<DispId(1610743845)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743848)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is the only ByRef string on this interface, so the callee gets a BSTR pointer and may
	''' replace the caller's string. Where is passed by value.
	''' </summary>
	<DispId(1610743849)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743850)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> Felder As Object, <MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743852)>
	Property AbsolutePosition As Integer
	<DispId(1610743854)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743855)>
	ReadOnly Property Count As Integer
	<DispId(1610743856)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743857)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743858)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743859)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743860)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' PercentPosition is a 32-bit Single, so any Double a caller assigns is narrowed on the way
	''' in.
	''' </summary>
	<DispId(1610743861)>
	Property PercentPosition As Single
	<DispId(1610743863)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743864)>
	ReadOnly Property RowCount As Integer
	''' <summary>
	''' Updatable returns a 32-bit Integer rather than a Boolean, so callers compare it with a
	''' number instead of testing it for True.
	''' </summary>
	<DispId(1610743865)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743866)>
	Function NummerZiehen() As Integer
	<DispId(1610743867)>
	Sub Edit()
	''' <summary>
	''' If nNummer is omitted, the callee receives an empty VARIANT, exactly as if Nothing had been
	''' passed.
	''' </summary>
	<DispId(1610743868)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional nNummer As Object = Nothing)
	<DispId(1610743869)>
	Sub Update()
	<DispId(1610743870)>
	Sub Delete()
	''' <summary>
	''' nZeilen is a required 32-bit count and KennungLesen an optional VARIANT. The MoveFirst to
	''' MovePrevious methods below take only the optional VARIANT.
	''' </summary>
	<DispId(1610743871)>
	Sub Move(nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743872)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743873)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743874)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743875)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
	<DispId(1610743876)>
	Sub Requery(nZeilen As Integer)
	<DispId(1610743877)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' NoDestroy takes the last vtable slot and the ids 1610743879 and 1610743880. Anything added
	''' after it must continue beyond both.
	''' </summary>
	<DispId(1610743879)>
	Property NoDestroy As Boolean
	
End Interface
