Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Verschluesselung; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("EDF4ECB1-9458-59D3-A2AC-58E44275AED3")>
Public Interface IVerschluesselung
	
	''' <summary>
	''' Export and Import pass their data as VARIANTs (MarshalAs Struct), so any
	''' automation-compatible value can cross the boundary, and an omitted isStruktur or vDummy is
	''' sent as Nothing. The interface has no InterfaceType attribute, so it defaults to dual:
	''' early-bound .NET calls go through the vtable slot, and late-bound clients use these DispIds.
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
	''' Nummer is read-only and has a getter only, so the next DispId follows directly. Each
	''' read-write property below, such as IK or TrustCenter, is instead followed by a DispId two
	''' higher.
	''' </summary>
	<DispId(1610743813)>
	ReadOnly Property Nummer As Integer
	''' <summary>
	''' IK and the other String members are marshaled as BSTR. The gap of two to TrustCenter's
	''' DispId matches IK having both a getter and a setter.
	''' </summary>
	<DispId(1610743814)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743816)>
	Property TrustCenter As Integer
	<DispId(1610743818)>
	Property AnsprechPartner As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743820)>
	Property SchlüsselLänge As Integer
	''' <summary>
	''' GültigAb and GültigBis are declared as Date, which COM interop marshals as an OLE Automation
	''' date. Nothing in this interface relates the two values to each other.
	''' </summary>
	<DispId(1610743822)>
	Property GültigAb As Date
	<DispId(1610743824)>
	Property GültigBis As Date
	''' <summary>
	''' Feld is the Default property, so VB callers may write obj("Name") instead of
	''' obj.Feld("Name"). The name goes in as a BSTR, the value is read or assigned as a VARIANT,
	''' and because both accessors exist, ObjektKennung's DispId is two higher.
	''' </summary>
	<DispId(1610743826)>
	Default Property Feld(<MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743830)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function RecordSetAusgabe(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743833)>
	Sub CloseObject()
	''' <summary>
	''' All three arguments of OpenRecordSet are optional VARIANTs, so OpenRecordSet() with no
	''' arguments is valid and sends sWhere, sSortedBy and bNoReadFirst as Nothing. What an absent
	''' filter or sort means is decided by the implementing object.
	''' </summary>
	<DispId(1610743834)>
	Sub OpenRecordSet(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
	<DispId(1610743835)>
	Sub CloseRecordSet()
	<DispId(1610743836)>
	Function ObjektLeseFelderAnzahl() As Integer
	<DispId(1610743837)>
	Function ObjektSchreibFelderAnzahl() As Integer
	''' <summary>
	''' RecordSet is a parameterized read-write property keyed by the sFelder VARIANT. Like the
	''' other get/set pairs it is followed by a DispId two higher.
	''' </summary>
	<DispId(1610743838)>
	Property RecordSet(<MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	Function Objekt(<MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Feld is passed ByRef, so the implementation can overwrite the caller's string variable.
	''' Where is ByVal and stays unchanged for the caller.
	''' </summary>
	<DispId(1610743842)>
	Function FeldLesen(<MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function FelderLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function RecordSetLesen(<MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' In the cursor group, AbsolutePosition and PercentPosition are the read-write members, which
	''' is why a DispId is skipped after each. BOF through Updatable are read-only.
	''' </summary>
	<DispId(1610743845)>
	Property AbsolutePosition As Integer
	<DispId(1610743847)>
	ReadOnly Property BOF As Boolean
	<DispId(1610743848)>
	ReadOnly Property Count As Integer
	<DispId(1610743849)>
	ReadOnly Property EOF As Boolean
	<DispId(1610743850)>
	ReadOnly Property LockEdits As Boolean
	<DispId(1610743851)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743852)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743853)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743854)>
	Property PercentPosition As Single
	<DispId(1610743856)>
	ReadOnly Property Restartable As Boolean
	<DispId(1610743857)>
	ReadOnly Property RowCount As Integer
	<DispId(1610743858)>
	ReadOnly Property Updatable As Integer
	<DispId(1610743859)>
	Function NummerZiehen() As Integer
	<DispId(1610743860)>
	Sub Edit()
	<DispId(1610743861)>
	Sub AddNew(<MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
	<DispId(1610743862)>
	Sub Update()
	<DispId(1610743863)>
	Sub Delete()
	''' <summary>
	''' Move takes a required Integer row offset. KennungLesen, here and in MoveFirst through
	''' MovePrevious, is an optional VARIANT that is sent as Nothing when omitted.
	''' </summary>
	<DispId(1610743864)>
	Sub Move(ByVal nZeilen As Integer, <MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743865)>
	Sub MoveFirst(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743866)>
	Sub MoveLast(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743867)>
	Sub MoveNext(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743868)>
	Sub MovePrevious(<MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
	<DispId(1610743869)>
	Sub Requery(ByVal nZeilen As Integer)
	''' <summary>
	''' StringRef and NoDestroy are both read-write, so NoDestroy's DispId is two above StringRef's.
	''' </summary>
	<DispId(1610743870)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743872)>
	Property NoDestroy As Boolean
	
End Interface
