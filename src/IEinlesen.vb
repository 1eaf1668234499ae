Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Declared from the Implements clauses of Einlesen; member order is the vtable order, do not reorder.
''' </summary>
<ComImport, Guid("BFEEA5BD-56A9-5A12-A1BE-966FC953EC8D")>
Public Interface IEinlesen
	
	''' <summary>
	''' AusgabeFormat is a read-write BSTR property that takes two DispIds, so Auslesen starts at
	''' 1610743810. The member set shares almost nothing with the other interfaces, apart from
	''' StringRef and NoDestroy.
	''' </summary>
	<DispId(1610743808)>
	Property AusgabeFormat As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The Date arguments are marshalled as COM DATE values and bDatenStruktur as a VARIANT_BOOL.
	''' The result is a VARIANT.
	''' </summary>
	<DispId(1610743810)>
	Function Auslesen(<MarshalAs(UnmanagedType.BStr)> ByVal sIK As String, <MarshalAs(UnmanagedType.BStr)> ByVal sVerfahren As String, ByVal dDatumVon As Date, ByVal dDatumBis As Date, ByVal bDatenStruktur As Boolean) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' lStatusLevel is a 32-bit Integer. The date range and the flag are ByVal and cannot be
	''' changed by the call.
	''' </summary>
	<DispId(1610743811)>
	Function SystemStatus(ByVal dDatumVon As Date, ByVal dDatumBis As Date, ByVal lStatusLevel As Integer, ByVal bTestnachrichten As Boolean) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743812)>
	Function DateiStatus(<MarshalAs(UnmanagedType.Struct)> ByVal vDateien As Object, <MarshalAs(UnmanagedType.BStr)> ByVal sTyp As String, ByVal lLevel As Integer) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' vFallNrKH is required even though it is a VARIANT. Only dVon is optional, and when omitted
	''' it arrives as an empty VARIANT, not as a Date.
	''' </summary>
	<DispId(1610743813)>
	Function FallInfo(<MarshalAs(UnmanagedType.BStr)> ByVal sIKKH As String, <MarshalAs(UnmanagedType.Struct)> ByVal vFallNrKH As Object, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dVon As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743814)>
	Function KostenträgerInfo(<MarshalAs(UnmanagedType.BStr)> ByVal sIKKH As String, <MarshalAs(UnmanagedType.BStr)> ByVal sBereich As String, <MarshalAs(UnmanagedType.Struct)> Optional ByVal dVon As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	''' <summary>
	''' The return type is Date, not a VARIANT, so a result cannot be empty or Null. Callers always
	''' get some Date value.
	''' </summary>
	<DispId(1610743815)>
	Function Einlesedatum(<MarshalAs(UnmanagedType.BStr)> ByVal strRechnungsnummer As String) As Date
	<DispId(1610743816)>
	Function Ausgabedatum(<MarshalAs(UnmanagedType.BStr)> ByVal strRechnungsnummer As String) As Date
	<DispId(1610743817)>
	Function Status(<MarshalAs(UnmanagedType.BStr)> ByVal strRechnungsnummer As String) As <MarshalAs(UnmanagedType.BStr)> String
	''' <summary>
	''' The result is a 32-bit Integer taken from the BSTR argument.
	''' </summary>
	<DispId(1610743818)>
	Function DateiReferenzNummer(<MarshalAs(UnmanagedType.BStr)> ByVal strRechnungsnummer As String) As Integer
	''' <summary>
	''' FallNrKH is the only optional argument. Leaving it out passes an empty VARIANT, while the
	''' four leading arguments must always be given.
	''' </summary>
	<DispId(1610743819)>
	Function DokIDsUebermittelt(<MarshalAs(UnmanagedType.BStr)> ByVal IKMandant As String, <MarshalAs(UnmanagedType.BStr)> ByVal Vorsystem As String, ByVal DatumVon As Date, ByVal DatumBis As Date, <MarshalAs(UnmanagedType.Struct)> Optional ByVal FallNrKH As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
	<DispId(1610743820)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
	<DispId(1610743822)>
	Property NoDestroy As Boolean
	
End Interface
