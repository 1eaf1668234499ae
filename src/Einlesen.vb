' Exposes a COM object whose members each run a remote operation of the same name or a close
' variant through ClntOrbHelper, passing CheckRef() as the target. Every call follows one pattern:
' a Static array of argument names matching the parameter order, the operation name, then the
' values. A PCSVBException from the helper is rethrown as a COMException, so COM clients see an
' HRESULT-style error code. Identity and lifetime settings come from PCSObject, and this class
' only reports them.
Imports System.Runtime.InteropServices
''' <summary>
''' COM clients create this class by the ProgId and reach it only through IEinlesen, because
''' ClassInterfaceType.None generates no class interface.
''' </summary>
<ComVisible(True)> <ProgId("PriteRia.Einlesen")> <Guid("2B46D823-312F-5843-8606-1A14DA41BE1F")> <ClassInterface(ClassInterfaceType.None)> <ComDefaultInterface(GetType(IEinlesen))> Public NotInheritable Class Einlesen
 Inherits PCSObject
 Implements IEinlesen
''' <summary>
''' Returned by getId, so every instance reports this same interface identifier whatever its state.
''' </summary>
Private Const sTypeId As String = "IDL:PCS/Einlesen:1.0"
       Private Const _sClassName As String = "Einlesen"
''' <summary>
''' Supplies the base class with the fixed name of this proxy type.
''' </summary>
Protected Overrides ReadOnly Property ClassName() As String
 Get
  Return _sClassName
 End Get
End Property
Public Overrides Function getId() As String
 Return sTypeId
End Function

       ''' <summary>
       ''' The getter and setter become two separate remote operations, get_AusgabeFormat and
       ''' put_AusgabeFormat, so no value is cached on this side.
       ''' </summary>
       Public Overloads Property AusgabeFormat() As String Implements IEinlesen.AusgabeFormat
           Get
               ' The getter sends no arguments, so its name list is empty; being Static, it is
               ' built once and then reused on later calls.
               Static asArgNames() As String = {}
               Try
                   ' Assigning to the property name sets the getter's return value; if the helper
                   ' throws, nothing is returned.
                   AusgabeFormat = ClntOrbHelper.fns_(CheckRef(), "get_AusgabeFormat", asArgNames)
               Catch oExc As PCSVBException
                   ' The helper's error number is added to a fixed base; for example, number 5
                   ' gives -2146828288 + 5 = -2146828283 as the HRESULT.
                   Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
               End Try
           End Get
           Set(ByVal Value As String)
               ' The setter passes its single value under the name "value", which must line up
               ' with Value in the call below.
               Static asArgNames() As String = {"value"}
               Try
                   ClntOrbHelper.prc_vs(CheckRef(), "put_AusgabeFormat", asArgNames, Value)
               Catch oExc As PCSVBException
                   Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
               End Try
           End Set
       End Property
       ''' <summary>
       ''' The remote operation is called doEinlesen rather than Einlesen. Optional Object
       ''' parameters that are left out are sent as Nothing, not skipped.
       ''' </summary>
       Public Overloads Function Einlesen(ByVal Verfahren As String, ByVal AbsenderIK As String, ByVal Test As Boolean, ByVal Speichern As Boolean, ByVal Datei As String, Optional ByRef DateiNummer As Object = Nothing, Optional ByVal DateiName As Object = Nothing, Optional ByRef vVerprobung As Object = Nothing, Optional ByVal Inkrementell As Object = Nothing, Optional ByVal Auftrag As Object = Nothing, Optional ByVal ExistPrüfen As Object = Nothing, Optional ByVal BenutzerKennung As Object = Nothing) As Object
           ' Holds twelve names in the same order as the twelve values passed below. Reordering
           ' one list without the other would pair a name with the wrong value.
           Static asArgNames() As String = {"Verfahren", "AbsenderIK", "Test", "Speichern", "Datei", "DateiNummer", "DateiName", "vVerprobung", "Inkrementell", "Auftrag", "ExistPrüfen", "BenutzerKennung"}
           Try
               ' DateiNummer and vVerprobung are passed on as the caller's ByRef parameters.
               Einlesen = ClntOrbHelper.fnv_vsvsvbvbvsrvvvrvvvvvvvvv(CheckRef(), "doEinlesen", asArgNames, Verfahren, AbsenderIK, Test, Speichern, Datei, DateiNummer, DateiName, vVerprobung, Inkrementell, Auftrag, ExistPrüfen, BenutzerKennung)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' The date range and the structure flag are forwarded unchanged. Any check that dDatumVon
       ''' is not after dDatumBis happens only on the remote side, if at all.
       ''' </summary>
       Public Overloads Function Auslesen(ByVal sIK As String, ByVal sVerfahren As String, ByVal dDatumVon As Date, ByVal dDatumBis As Date, ByVal bDatenStruktur As Boolean) As Object Implements IEinlesen.Auslesen
           Static asArgNames() As String = {"sIK", "sVerfahren", "dDatumVon", "dDatumBis", "bDatenStruktur"}
           Try
               Auslesen = ClntOrbHelper.fnv_vsvsvdvdvb(CheckRef(), "Auslesen", asArgNames, sIK, sVerfahren, dDatumVon, dDatumBis, bDatenStruktur)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' lStatusLevel and bTestnachrichten are sent as given, with no range check here.
       ''' </summary>
       Public Overloads Function SystemStatus(ByVal dDatumVon As Date, ByVal dDatumBis As Date, ByVal lStatusLevel As Integer, ByVal bTestnachrichten As Boolean) As Object Implements IEinlesen.SystemStatus
           Static asArgNames() As String = {"dDatumVon", "dDatumBis", "lStatusLevel", "bTestnachrichten"}
           Try
               SystemStatus = ClntOrbHelper.fnv_vdvdvlvb(CheckRef(), "SystemStatus", asArgNames, dDatumVon, dDatumBis, lStatusLevel, bTestnachrichten)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' vDateien is an Object, so a single value or an array is handed to the helper as is.
       ''' </summary>
       Public Overloads Function DateiStatus(ByVal vDateien As Object, ByVal sTyp As String, ByVal lLevel As Integer) As Object Implements IEinlesen.DateiStatus
           Static asArgNames() As String = {"vDateien", "sTyp", "lLevel"}
           Try
               DateiStatus = ClntOrbHelper.fnv_vvvsvl(CheckRef(), "DateiStatus", asArgNames, vDateien, sTyp, lLevel)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' A dVon that is left out arrives at the remote side as Nothing.
       ''' </summary>
       Public Overloads Function FallInfo(ByVal sIKKH As String, ByVal vFallNrKH As Object, Optional ByVal dVon As Object = Nothing) As Object Implements IEinlesen.FallInfo
           Static asArgNames() As String = {"sIKKH", "vFallNrKH", "dVon"}
           Try
               FallInfo = ClntOrbHelper.fnv_vsvvvv(CheckRef(), "FallInfo", asArgNames, sIKKH, vFallNrKH, dVon)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' The .NET member name contains ä, but the remote operation is spelled KostentraegerInfo.
       ''' Renaming either side without the other breaks the call.
       ''' </summary>
       Public Overloads Function KostenträgerInfo(ByVal sIKKH As String, ByVal sBereich As String, Optional ByVal dVon As Object = Nothing) As Object Implements IEinlesen.KostenträgerInfo
           Static asArgNames() As String = {"sIKKH", "sBereich", "dVon"}
           Try
               KostenträgerInfo = ClntOrbHelper.fnv_vsvsvv(CheckRef(), "KostentraegerInfo", asArgNames, sIKKH, sBereich, dVon)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' Returns a Date taken from the remote result for one invoice number; Ausgabedatum below
       ''' uses the same helper with a different operation name.
       ''' </summary>
       Public Overloads Function Einlesedatum(ByVal strRechnungsnummer As String) As Date Implements IEinlesen.Einlesedatum
           Static asArgNames() As String = {"strRechnungsnummer"}
           Try
               Einlesedatum = ClntOrbHelper.fnd_vs(CheckRef(), "Einlesedatum", asArgNames, strRechnungsnummer)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       Public Overloads Function Ausgabedatum(ByVal strRechnungsnummer As String) As Date Implements IEinlesen.Ausgabedatum
           Static asArgNames() As String = {"strRechnungsnummer"}
           Try
               Ausgabedatum = ClntOrbHelper.fnd_vs(CheckRef(), "Ausgabedatum", asArgNames, strRechnungsnummer)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' Like the date lookups, this takes only the invoice number and hands back the remote
       ''' status text unchanged.
       ''' </summary>
       Public Overloads Function Status(ByVal strRechnungsnummer As String) As String Implements IEinlesen.Status
           Static asArgNames() As String = {"strRechnungsnummer"}
           Try
               Status = ClntOrbHelper.fns_vs(CheckRef(), "Status", asArgNames, strRechnungsnummer)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' Uses the helper variant that returns an Integer, matching this method's declared type.
       ''' </summary>
       Public Overloads Function DateiReferenzNummer(ByVal strRechnungsnummer As String) As Integer Implements IEinlesen.DateiReferenzNummer
           Static asArgNames() As String = {"strRechnungsnummer"}
           Try
               DateiReferenzNummer = ClntOrbHelper.fnl_vs(CheckRef(), "DateiReferenzNummer", asArgNames, strRechnungsnummer)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' FallNrKH is optional, and when omitted it is sent as Nothing together with the required
       ''' client and date range.
       ''' </summary>
       Public Overloads Function DokIDsUebermittelt(ByVal IKMandant As String, ByVal Vorsystem As String, ByVal DatumVon As Date, ByVal DatumBis As Date, Optional ByVal FallNrKH As Object = Nothing) As Object Implements IEinlesen.DokIDsUebermittelt
           Static asArgNames() As String = {"IKMandant", "Vorsystem", "DatumVon", "DatumBis", "FallNrKH"}
           Try
               DokIDsUebermittelt = ClntOrbHelper.fnv_vsvsvdvdvv(CheckRef(), "DokIDsUebermittelt", asArgNames, IKMandant, Vorsystem, DatumVon, DatumBis, FallNrKH)
           Catch oExc As PCSVBException
               Throw New COMException(oExc.p_description, (-2146828288 + oExc.number))
           End Try
       End Function
       ''' <summary>
       ''' Overrides only to put the base reference string on IEinlesen; getting and setting both go
       ''' straight to PCSObject.
       ''' </summary>
       Public Overrides Property StringRef As String Implements IEinlesen.StringRef
           Get
               Return MyBase.StringRef
           End Get
           Set(Value As String)
               MyBase.StringRef = Value
           End Set
       End Property
       ''' <summary>
       ''' Exists so COM clients can reach the base NoDestroy flag through IEinlesen; the value is
       ''' stored only in PCSObject.
       ''' </summary>
       Public Overrides Property NoDestroy As Boolean Implements IEinlesen.NoDestroy
           Get
               Return MyBase.NoDestroy
           End Get
           Set(Value As Boolean)
               MyBase.NoDestroy = Value
           End Set
       End Property
   End Class
