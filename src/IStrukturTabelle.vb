Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of StrukturTabelle; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("B4F7A6D5-8229-5572-80FC-7239B95E1C36")>
Public Interface IStrukturTabelle
	
	''' <summary>
	''' Declares the early-bound COM view of a component that exposes a fixed set of named entries
	''' in two forms. Each has an argument-free read-only property returning a VARIANT and a
	''' db-prefixed function that takes a VARIANT number and returns a VARIANT. Every property name
	''' has exactly one db counterpart. OpenObject, CloseObject, StringRef and NoDestroy follow the
	''' two lists. Being dual, the interface is bound by vtable order for early calls and by DispId
	''' for late ones. The DispIds rise by one per member through CloseObject.
	''' </summary>
	<DispId(1610743808)>
	ReadOnly Property GesetzesVorlage As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743809)>
	ReadOnly Property Prüfverfahren As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743810)>
	ReadOnly Property NachrichtenGruppenTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743811)>
	ReadOnly Property NachrichtenGruppenTypZuordnung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	ReadOnly Property NachrichtenTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743813)>
	ReadOnly Property NachrichtenTypVariante As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743814)>
	ReadOnly Property NachrichtenTypVariantenVorgabe As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743815)>
	ReadOnly Property NachrichtenTypZuordnung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743816)>
	ReadOnly Property ReferenzFeldTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743817)>
	ReadOnly Property ReferenzObjektTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743818)>
	ReadOnly Property RegelnFachverfahren As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743819)>
	ReadOnly Property SegmentGruppenTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	ReadOnly Property SegmentGruppenTypVariante As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743821)>
	ReadOnly Property SegmentGruppenTypVariantenVorgabe As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743822)>
	ReadOnly Property SegmentGruppenTypZuordnung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743823)>
	ReadOnly Property SegmentTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743824)>
	ReadOnly Property SegmentTypVariante As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743825)>
	ReadOnly Property SegmentTypVariantenVorgabe As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743826)>
	ReadOnly Property SegmentFeldTyp As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743827)>
	ReadOnly Property SegmentFeldTypZuordnung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743828)>
	ReadOnly Property VerfahrensKennung As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743829)>
	ReadOnly Property VersandEinheitsTyp As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' Each db function takes nNummer by value as a required VARIANT, so every call must supply it.
	''' Because the parameter is Object, the compiler accepts a value of any type.
	''' </summary>
	<DispId(1610743830)>
	Function dbGesetzesVorlage(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743831)>
	Function dbPrüfverfahren(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743832)>
	Function dbNachrichtenGruppenTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743833)>
	Function dbNachrichtenGruppenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743834)>
	Function dbNachrichtenTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743835)>
	Function dbNachrichtenTypVariante(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743836)>
	Function dbNachrichtenTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743837)>
	Function dbNachrichtenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743838)>
	Function dbReferenzFeldTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743839)>
	Function dbReferenzObjektTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743840)>
	Function dbRegelnFachverfahren(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743841)>
	Function dbSegmentGruppenTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743842)>
	Function dbSegmentGruppenTypVariante(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743843)>
	Function dbSegmentGruppenTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743844)>
	Function dbSegmentGruppenTypZuordnung(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743845)>
	Function dbSegmentTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743846)>
	Function dbSegmentTypVariante(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743847)>
	Function dbSegmentTypVariantenVorgabe(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743848)>
	Function dbSegmentFeldTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743849)>
	Function dbSegmentFeldTypZuordnung(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' dbVersandEinheitsTyp comes before dbVerfahrensKennung, the reverse of the property order
	''' above. Aligning the two lists would move vtable slots and break early-bound callers.
	''' </summary>
	<DispId(1610743850)>
	Function dbVersandEinheitsTyp(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743851)>
	Function dbVerfahrensKennung(<MarshalAs(UnmanagedType.Struct)> ByVal nNummer As Object) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' OpenObject is the only member of this interface that takes a session identifier, passed as a
	''' BSTR.
	''' </summary>
	<DispId(1610743852)>
	Sub OpenObject(<MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
	<DispId(1610743853)>
	Sub CloseObject()
	''' <summary>
	''' StringRef is read-write and takes two DispIds, which is why NoDestroy follows at 1610743856.
	''' </summary>
	<DispId(1610743854)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743856)>
	Property NoDestroy As Boolean
	
End Interface
