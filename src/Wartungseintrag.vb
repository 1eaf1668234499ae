' Exposes a remote object of the type id below to COM clients as a thin proxy: every method and
' property forwards one call to ClntOrbHelper, passing the reference from CheckRef, the remote
' operation name, an array of parameter names and the caller's arguments, and returns whatever the
' helper returns. The class keeps no record data of its own; field values, recordset position and
' edit state all live behind the remote reference, so every property read or write is a separate
' round trip. A PCSVBException from the helper is turned into a COMException, so COM clients get
' an HRESULT and a description. For .NET callers, the Record structure with RecordLesen and
' RecordSchreiben bundles the field-wise read and write calls into one value.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

<ComVisible(True)>
<Guid("B0281094-BEAF-5ABD-8A44-0E46DE310F48")>
<ProgId("PriteRia.Wartungseintrag")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IWartungseintrag))>
Public NotInheritable Class Wartungseintrag
    Inherits IXRORIOObject
    Implements IWartungseintrag

  ''' <summary>
  ''' Repository-id string in the CORBA form "IDL:module/name:version", handed out through getId; it
  ''' must match the type id the remote side uses for this object.
  ''' </summary>
  Const sTypeId As String = "IDL:IXRORIO/Wartungseintrag:1.0"
  ''' <summary>
  ''' Name reported through the overridden ClassName property below, kept separate from the type id.
  ''' </summary>
  Const _sClassName As String = "Wartungseintrag"
  
  ''' <summary>
  ''' Overrides the base class so the base can ask each proxy which remote type it stands for.
  ''' </summary>
  Public Overrides Function getId() As String
    Return sTypeId
  End Function
  
  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property
  
  'Definition einer Struktur um RecordSet-Ergebnisse
  'besser verarbeiten zu können
  <Serializable>
  <ComVisible(False)>
  Public Structure Record
    ''' <summary>
    ''' Fields appear in the same order as the parameters of WartungseintragLesen, because
    ''' RecordLesen fills them by array index 0 to 14 in exactly this order; reordering here without
    ''' changing RecordLesen would put values into the wrong fields.
    ''' </summary>
    Dim nNummer As Integer
    Dim sKennung As String
    Dim sBezeichnung As String
    ''' <summary>
    ''' Kept as Object, because the Hinweis property and WartungseintragLesen pass it as a Variant;
    ''' RecordLesen copies it without conversion.
    ''' </summary>
    Dim vHinweis As Object
    Dim sTyp As String
    Dim sTypAnfrage As String
    ''' <summary>
    ''' Declared as String although the Priorität property is an Integer, so RecordLesen stores the
    ''' number's text form, for example 3 becomes "3".
    ''' </summary>
    Dim lPriorität As String
    Dim sTicketIntern As String
    Dim sTicketIXRORIO As String
    Dim sStatus As String
    ''' <summary>
    ''' Declared as String although the Datum property is a Date, so RecordLesen stores the date's
    ''' text form produced by Convert.ToString under the current culture.
    ''' </summary>
    Dim dDatum As String
    Dim sMandant As String
    Dim sBenutzer As String
    Dim sRückmeldung As String
    Dim sMitarbeiterIXRORIO As String
  End Structure
  
  ''' <summary>
  ''' Forwards the optional isStruktur argument as a Variant and returns the remote result unchanged
  ''' as Object; when the caller omits it, Nothing is sent.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IWartungseintrag.Export
    Const sFktName As String = "Export"
    ' A Static local in an instance method is created once per object and then reused, so the name
    ' array is not rebuilt on every call; its entries must match the order of the arguments passed
    ' to the helper.
    Static asParameterName() As String = New String() {"isStruktur"}
    Try
      ' Across this class, each helper name's suffix has one two-letter group per argument after
      ' the name array (none for "_", two for "vvvv"), so changing the argument count needs a
      ' helper with a matching suffix.
      Export = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asParameterName, isStruktur)
    Catch ex As PCSVBException
      ' -2146828288 is &H800A0000, the HRESULT base used for Visual Basic runtime errors, so
      ' adding ex.number lets VB clients see the original number in Err.Number; for example
      ' ex.number 5 gives -2146828283, which is &H800A0005.
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IWartungseintrag.Import
    ' The remote operation name carries a leading underscore, unlike the method name, and the
    ' helper is called with that exact string.
    Const sFktName As String = "_Import"
    Static asParameterName() As String = New String() {"vVorgabe", "vDummy"}
    Try
      ' Both arguments are sent even when vDummy is omitted, in which case Nothing goes over as
      ' the second value.
      ClntOrbHelper.prc_vvvv(CheckRef, sFktName, asParameterName, vVorgabe, vDummy)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Returns the remote list of readable fields as a Variant; ObjektLeseFelderAnzahl further down
  ''' asks the remote side for the count in a separate call.
  ''' </summary>
  Public Function ObjektLeseFelder() As Object Implements IWartungseintrag.ObjektLeseFelder
    Const sFktName As String = "ObjektLeseFelder"
    Static asParameterName() As String = New String() {}
    Try
      ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Counterpart for the writable fields, paired with ObjektSchreibFelderAnzahl.
  ''' </summary>
  Public Function ObjektSchreibFelder() As Object Implements IWartungseintrag.ObjektSchreibFelder
    Const sFktName As String = "ObjektSchreibFelder"
    Static asParameterName() As String = New String() {}
    Try
      ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Returns whatever the remote side lists as identifying fields, unchanged as Object.
  ''' </summary>
  Public Function ObjektIdentifikationsFelder() As Object Implements IWartungseintrag.ObjektIdentifikationsFelder
    Const sFktName As String = "ObjektIdentifikationsFelder"
    Static asParameterName() As String = New String() {}
    Try
      ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Reads all fifteen fields of the current entry in one round trip instead of fifteen property
  ''' calls; every parameter is ByRef, so the helper writes the values back into the caller's
  ''' variables, and an omitted argument only means that value is discarded.
  ''' </summary>
  Public Sub WartungseintragLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef vHinweis As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef sTypAnfrage As Object = Nothing, Optional ByRef lPriorität As Object = Nothing, Optional ByRef sTicketIntern As Object = Nothing, Optional ByRef sTicketIXRORIO As Object = Nothing, Optional ByRef sStatus As Object = Nothing, Optional ByRef dDatum As Object = Nothing, Optional ByRef sMandant As Object = Nothing, Optional ByRef sBenutzer As Object = Nothing, Optional ByRef sRückmeldung As Object = Nothing, Optional ByRef sMitarbeiterIXRORIO As Object = Nothing) Implements IWartungseintrag.WartungseintragLesen
    Const sFktName As String = "WartungseintragLesen"
    ' The names are listed in the same order as the arguments below and as the fields of Record;
    ' RecordLesen depends on this order through its array indexes.
    Static asParameterName() As String = New String() {"nNummer", "sKennung", "sBezeichnung", "vHinweis", "sTyp", "sTypAnfrage", "lPriorität", "sTicketIntern", "sTicketIXRORIO", "sStatus", "dDatum", "sMandant", "sBenutzer", "sRückmeldung", "sMitarbeiterIXRORIO"}
    Try
      ' One "rv" group per argument in the helper name matches the fifteen ByRef parameters.
      ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, sFktName, asParameterName, nNummer, sKennung, sBezeichnung, vHinweis, sTyp, sTypAnfrage, lPriorität, sTicketIntern, sTicketIXRORIO, sStatus, dDatum, sMandant, sBenutzer, sRückmeldung, sMitarbeiterIXRORIO)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Returns the four audit values in one call through ByRef parameters; the same data is also
  ''' available one value at a time through ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert
  ''' and BenutzerModifiziert.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IWartungseintrag.ModifikationsNachweisLesen
    Const sFktName As String = "ModifikationsNachweisLesen"
    Static asParameterName() As String = New String() {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
    Try
      ClntOrbHelper.prc_rvrvrvrv(CheckRef, sFktName, asParameterName, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Writes fourteen fields in one call; there is no nNummer parameter, so the number cannot be set
  ''' through this method. All parameters are ByVal, so nothing is written back to the caller.
  ''' </summary>
  Public Sub WartungseintragSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal vHinweis As Object = Nothing, Optional ByVal sTyp As Object = Nothing, Optional ByVal sTypAnfrage As Object = Nothing, Optional ByVal lPriorität As Object = Nothing, Optional ByVal sTicketIntern As Object = Nothing, Optional ByVal sTicketIXRORIO As Object = Nothing, Optional ByVal sStatus As Object = Nothing, Optional ByVal dDatum As Object = Nothing, Optional ByVal sMandant As Object = Nothing, Optional ByVal sBenutzer As Object = Nothing, Optional ByVal sRückmeldung As Object = Nothing, Optional ByVal sMitarbeiterIXRORIO As Object = Nothing) Implements IWartungseintrag.WartungseintragSchreiben
    Const sFktName As String = "WartungseintragSchreiben"
    Static asParameterName() As String = New String() {"sKennung", "sBezeichnung", "vHinweis", "sTyp", "sTypAnfrage", "lPriorität", "sTicketIntern", "sTicketIXRORIO", "sStatus", "dDatum", "sMandant", "sBenutzer", "sRückmeldung", "sMitarbeiterIXRORIO"}
    Try
      ' Fourteen "vv" groups in the helper name match the fourteen values in asParameterName
      ' order.
      ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, sFktName, asParameterName, sKennung, sBezeichnung, vHinweis, sTyp, sTypAnfrage, lPriorität, sTicketIntern, sTicketIXRORIO, sStatus, dDatum, sMandant, sBenutzer, sRückmeldung, sMitarbeiterIXRORIO)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Read-only on this side; the getter asks the remote side for "get_Nummer" and receives an
  ''' Integer from fnl_.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements IWartungseintrag.Nummer
    Get
      Static asParameterName() As String = New String() {}
      Try
        Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property ZeitHinzugefügt() As String Implements IWartungseintrag.ZeitHinzugefügt
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' The remote name spells the umlaut as "ue" while the .NET property keeps "ü"; renaming
        ' the property must not change this string.
        ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property BenutzerHinzugefügt() As String Implements IWartungseintrag.BenutzerHinzugefügt
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Same "ue" spelling in the remote name as in ZeitHinzugefügt.
        BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property ZeitModifiziert() As String Implements IWartungseintrag.ZeitModifiziert
    Get
      Static asParameterName() As String = New String() {}
      Try
        ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property BenutzerModifiziert() As String Implements IWartungseintrag.BenutzerModifiziert
    Get
      Static asParameterName() As String = New String() {}
      Try
        BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  ''' <summary>
  ''' Each get and each set is its own remote call and nothing is cached, so reading Kennung twice
  ''' can return different values if the remote entry changed in between.
  ''' </summary>
  Public Property Kennung() As String Implements IWartungseintrag.Kennung
    Get
      Static asParameterName() As String = New String() {}
      Try
        Kennung = ClntOrbHelper.fns_(CheckRef, "get_Kennung", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Kennung"
      Static asParameterName() As String = New String() {"value"}
      Try
        ' A single string value goes over with the "vs" helper; the setter's remote name is the
        ' property name with a "put_" prefix.
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Bezeichnung() As String Implements IWartungseintrag.Bezeichnung
    Get
      Static asParameterName() As String = New String() {}
      Try
        Bezeichnung = ClntOrbHelper.fns_(CheckRef, "get_Bezeichnung", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Bezeichnung"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  ''' <summary>
  ''' Unlike the string properties, Hinweis travels as a Variant in both directions (fnv_ and
  ''' prc_vv), so any value the remote side accepts can be passed through.
  ''' </summary>
  Public Property Hinweis() As Object Implements IWartungseintrag.Hinweis
    Get
      Static asParameterName() As String = New String() {}
      Try
        Hinweis = ClntOrbHelper.fnv_(CheckRef, "get_Hinweis", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Object)
      Const sFktName As String = "put_Hinweis"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Typ() As String Implements IWartungseintrag.Typ
    Get
      Static asParameterName() As String = New String() {}
      Try
        Typ = ClntOrbHelper.fns_(CheckRef, "get_Typ", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Typ"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property TypAnfrage() As String Implements IWartungseintrag.TypAnfrage
    Get
      Static asParameterName() As String = New String() {}
      Try
        TypAnfrage = ClntOrbHelper.fns_(CheckRef, "get_TypAnfrage", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_TypAnfrage"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Priorität() As Integer Implements IWartungseintrag.Priorität
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' The remote name writes "ä" as "ae", and the value is read as an Integer through fnl_.
        Priorität = ClntOrbHelper.fnl_(CheckRef, "get_Prioritaet", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Integer)
      Const sFktName As String = "put_Prioritaet"
      Static asParameterName() As String = New String() {"value"}
      Try
        ' Sent with the "vl" helper that takes an Integer, matching the getter's fnl_.
        ClntOrbHelper.prc_vl(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property TicketIntern() As String Implements IWartungseintrag.TicketIntern
    Get
      Static asParameterName() As String = New String() {}
      Try
        TicketIntern = ClntOrbHelper.fns_(CheckRef, "get_TicketIntern", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_TicketIntern"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property TicketIXRORIO() As String Implements IWartungseintrag.TicketIXRORIO
    Get
      Static asParameterName() As String = New String() {}
      Try
        TicketIXRORIO = ClntOrbHelper.fns_(CheckRef, "get_TicketIXRORIO", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_TicketIXRORIO"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Status() As String Implements IWartungseintrag.Status
    Get
      Static asParameterName() As String = New String() {}
      Try
        Status = ClntOrbHelper.fns_(CheckRef, "get_Status", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Status"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  ''' <summary>
  ''' Read through fnd_ and written through prc_vd, so the value keeps Date type on both sides
  ''' instead of being passed as text.
  ''' </summary>
  Public Property Datum() As Date Implements IWartungseintrag.Datum
    Get
      Static asParameterName() As String = New String() {}
      Try
        Datum = ClntOrbHelper.fnd_(CheckRef, "get_Datum", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Date)
      Const sFktName As String = "put_Datum"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vd(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Mandant() As String Implements IWartungseintrag.Mandant
    Get
      Static asParameterName() As String = New String() {}
      Try
        Mandant = ClntOrbHelper.fns_(CheckRef, "get_Mandant", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Mandant"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Benutzer() As String Implements IWartungseintrag.Benutzer
    Get
      Static asParameterName() As String = New String() {}
      Try
        Benutzer = ClntOrbHelper.fns_(CheckRef, "get_Benutzer", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Benutzer"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property Rückmeldung() As String Implements IWartungseintrag.Rückmeldung
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Remote name spells "ü" as "ue" for both getter and setter.
        Rückmeldung = ClntOrbHelper.fns_(CheckRef, "get_Rueckmeldung", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_Rueckmeldung"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public Property MitarbeiterIXRORIO() As String Implements IWartungseintrag.MitarbeiterIXRORIO
    Get
      Static asParameterName() As String = New String() {}
      Try
        MitarbeiterIXRORIO = ClntOrbHelper.fns_(CheckRef, "get_MitarbeiterIXRORIO", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As String)
      Const sFktName As String = "put_MitarbeiterIXRORIO"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  ''' <summary>
  ''' Default property, so callers can write obj("Name") to read or assign any field by its name;
  ''' the getter sends only the name, the setter sends the name followed by the new value.
  ''' </summary>
  Default Public Property Feld(ByVal sFeldName As String) As Object Implements IWartungseintrag.Feld
    Get
      Static asParameterName() As String = New String() {"sFeldName"}
      Try
        Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", asParameterName, sFeldName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Object)
      Const sFktName As String = "put_Feld"
      Static asParameterName() As String = New String() {"sFeldName", "value"}
      Try
        ' Argument order must stay name first, value second, matching the two entries of
        ' asParameterName.
        ClntOrbHelper.prc_vsvv(CheckRef, sFktName, asParameterName, sFeldName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public ReadOnly Property ObjektKennung() As Object Implements IWartungseintrag.ObjektKennung
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Returned as a Variant, so the shape of the identifier is whatever the remote side
        ' supplies.
        ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property ObjektEintrag() As String Implements IWartungseintrag.ObjektEintrag
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Unlike ObjektKennung and ObjektKriterien, this value is read as a String through fns_.
        ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property ObjektKriterien() As Object Implements IWartungseintrag.ObjektKriterien
    Get
      Static asParameterName() As String = New String() {}
      Try
        ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  ''' <summary>
  ''' sFelder is optional and forwarded even when omitted, in which case Nothing is sent and the
  ''' remote side decides which fields to output.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IWartungseintrag.RecordSetAusgabe
    Const sFktName As String = "RecordSetAusgabe"
    Static asParameterName() As String = New String() {"sFelder"}
    Try
      RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asParameterName, sFelder)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Forwards the session id as a string; the remote side receives it under the parameter name
  ''' "sSessionId".
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IWartungseintrag.OpenObject
    Const sFktName As String = "OpenObject"
    Static asParameterName() As String = New String() {"sSessionId"}
    Try
      ClntOrbHelper.prc_vs(CheckRef, sFktName, asParameterName, sSessionId)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Takes no arguments and forwards through the argument-less prc_ helper, like CloseRecordSet,
  ''' Edit, Update and Delete.
  ''' </summary>
  Public Sub CloseObject() Implements IWartungseintrag.CloseObject
    Const sFktName As String = "CloseObject"
    Static asParameterName() As String = New String() {}
    Try
      ClntOrbHelper.prc_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' All three optional values are always forwarded, each as Nothing when the caller leaves it out.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IWartungseintrag.OpenRecordSet
    Const sFktName As String = "OpenRecordSet"
    Static asParameterName() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      ClntOrbHelper.prc_vvvvvv(CheckRef, sFktName, asParameterName, sWhere, sSortedBy, bNoReadFirst)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub CloseRecordSet() Implements IWartungseintrag.CloseRecordSet
    Const sFktName As String = "CloseRecordSet"
    Static asParameterName() As String = New String() {}
    Try
      ClntOrbHelper.prc_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Returns an Integer count through fnl_; it is a separate remote call from ObjektLeseFelder.
  ''' </summary>
  Public Function ObjektLeseFelderAnzahl() As Integer Implements IWartungseintrag.ObjektLeseFelderAnzahl
    Const sFktName As String = "ObjektLeseFelderAnzahl"
    Static asParameterName() As String = New String() {}
    Try
      ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public Function ObjektSchreibFelderAnzahl() As Integer Implements IWartungseintrag.ObjektSchreibFelderAnzahl
    Const sFktName As String = "ObjektSchreibFelderAnzahl"
    Static asParameterName() As String = New String() {}
    Try
      ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Written as an explicit method pair rather than a parameterized property; the remote operation
  ''' is named "put_RecordSet", not "set_RecordSet", and receives the field selection followed by
  ''' the value.
  ''' </summary>
  Public Sub set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements IWartungseintrag.set_RecordSet
    Const sFktName As String = "put_RecordSet"
    Static asParameterName() As String = New String() {"sFelder", "value"}
    Try
      ClntOrbHelper.prc_vvvv(CheckRef, sFktName, asParameterName, sFelder, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Getter half of the pair, sending only the field selection and returning the remote result as
  ''' Object.
  ''' </summary>
  Public Function get_RecordSet(ByVal sFelder As Object) As Object Implements IWartungseintrag.get_RecordSet
    Const sFktName As String = "get_RecordSet"
    Static asParameterName() As String = New String() {"sFelder"}
    Try
      get_RecordSet = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asParameterName, sFelder)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Forwards the optional field selection exactly like RecordSetAusgabe, but to the remote
  ''' operation "Objekt".
  ''' </summary>
  Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IWartungseintrag.Objekt
    Const sFktName As String = "Objekt"
    Static asParameterName() As String = New String() {"sFelder"}
    Try
      Objekt = ClntOrbHelper.fnv_vv(CheckRef, sFktName, asParameterName, sFelder)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public ReadOnly Property Liste() As Object Implements IWartungseintrag.Liste
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Read-only list returned as a Variant, fetched anew on every access.
        Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  ''' <summary>
  ''' Feld is ByRef, sent with an "rs" group instead of "vs", so the remote side can write a changed
  ''' string back into the caller's variable; Where is passed by value.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IWartungseintrag.FeldLesen
    Const sFktName As String = "FeldLesen"
    Static asParameterName() As String = New String() {"Feld", "Where"}
    Try
      FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, sFktName, asParameterName, Feld, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IWartungseintrag.FelderLesen
    Const sFktName As String = "FelderLesen"
    Static asParameterName() As String = New String() {"Felder", "Where"}
    Try
      ' FelderLesen and RecordSetLesen call the same helper with the same argument shape and
      ' differ only in the remote operation name.
      FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, asParameterName, Felder, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IWartungseintrag.RecordSetLesen
    Const sFktName As String = "RecordSetLesen"
    Static asParameterName() As String = New String() {"Felder", "Where"}
    Try
      RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, sFktName, asParameterName, Felder, Where)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  ''' <summary>
  ''' Reads and writes the position as an Integer through fnl_ and prc_vl; the range that is
  ''' accepted is decided on the remote side.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements IWartungseintrag.AbsolutePosition
    Get
      Static asParameterName() As String = New String() {}
      Try
        AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Integer)
      Const sFktName As String = "put_AbsolutePosition"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vl(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public ReadOnly Property BOF() As Boolean Implements IWartungseintrag.BOF
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Boolean read through fnb_, the same helper that EOF, LockEdits and Restartable use.
        BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property Count() As Integer Implements IWartungseintrag.Count
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Count and RowCount are separate remote properties, each read as an Integer.
        Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property EOF() As Boolean Implements IWartungseintrag.EOF
    Get
      Static asParameterName() As String = New String() {}
      Try
        EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property LockEdits() As Boolean Implements IWartungseintrag.LockEdits
    Get
      Static asParameterName() As String = New String() {}
      Try
        LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property NameEnvironment() As String Implements IWartungseintrag.NameEnvironment
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' NameEnvironment, NameConnection and NameRecordSet are plain string reads through fns_
        ' with no arguments.
        NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property NameConnection() As String Implements IWartungseintrag.NameConnection
    Get
      Static asParameterName() As String = New String() {}
      Try
        NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property NameRecordSet() As String Implements IWartungseintrag.NameRecordSet
    Get
      Static asParameterName() As String = New String() {}
      Try
        NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  ''' <summary>
  ''' Uses the Single helpers fnf_ and prc_vf in both directions, so the value is never rounded to
  ''' an Integer on this side.
  ''' </summary>
  Public Property PercentPosition() As Single Implements IWartungseintrag.PercentPosition
    Get
      Static asParameterName() As String = New String() {}
      Try
        PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
    Set(value As Single)
      Const sFktName As String = "put_PercentPosition"
      Static asParameterName() As String = New String() {"value"}
      Try
        ClntOrbHelper.prc_vf(CheckRef, sFktName, asParameterName, value)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Set
  End Property
  
  Public ReadOnly Property Restartable() As Boolean Implements IWartungseintrag.Restartable
    Get
      Static asParameterName() As String = New String() {}
      Try
        Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property RowCount() As Integer Implements IWartungseintrag.RowCount
    Get
      Static asParameterName() As String = New String() {}
      Try
        RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  Public ReadOnly Property Updatable() As Integer Implements IWartungseintrag.Updatable
    Get
      Static asParameterName() As String = New String() {}
      Try
        ' Read through fnl_ and typed Integer on the interface, not Boolean like LockEdits.
        Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", asParameterName)
      Catch ex As PCSVBException
        Throw New COMException(ex.p_description, -2146828288 + ex.number)
      End Try
    End Get
  End Property
  
  ''' <summary>
  ''' Returns the Integer the remote "NummerZiehen" operation produces; this class does not store
  ''' it.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements IWartungseintrag.NummerZiehen
    Const sFktName As String = "NummerZiehen"
    Static asParameterName() As String = New String() {}
    Try
      NummerZiehen = ClntOrbHelper.fnl_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Function
  
  Public Sub Edit() Implements IWartungseintrag.Edit
    Const sFktName As String = "Edit"
    Static asParameterName() As String = New String() {}
    Try
      ClntOrbHelper.prc_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' nNummer is optional and forwarded as a Variant, so Nothing is sent when the caller gives no
  ''' number.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IWartungseintrag.AddNew
    Const sFktName As String = "AddNew"
    Static asParameterName() As String = New String() {"nNummer"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, nNummer)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub Update() Implements IWartungseintrag.Update
    Const sFktName As String = "Update"
    Static asParameterName() As String = New String() {}
    Try
      ClntOrbHelper.prc_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub Delete() Implements IWartungseintrag.Delete
    Const sFktName As String = "Delete"
    Static asParameterName() As String = New String() {}
    Try
      ClntOrbHelper.prc_(CheckRef, sFktName, asParameterName)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' nZeilen goes over as an Integer with "vl" and KennungLesen as a Variant with "vv"; when
  ''' KennungLesen is omitted Nothing is sent.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IWartungseintrag.Move
    Const sFktName As String = "Move"
    Static asParameterName() As String = New String() {"nZeilen", "KennungLesen"}
    Try
      ClntOrbHelper.prc_vlvv(CheckRef, sFktName, asParameterName, nZeilen, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional KennungLesen
  ''' Variant forwarded under the method's own name.
  ''' </summary>
  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IWartungseintrag.MoveFirst
    Const sFktName As String = "MoveFirst"
    Static asParameterName() As String = New String() {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IWartungseintrag.MoveLast
    Const sFktName As String = "MoveLast"
    Static asParameterName() As String = New String() {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IWartungseintrag.MoveNext
    Const sFktName As String = "MoveNext"
    Static asParameterName() As String = New String() {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IWartungseintrag.MovePrevious
    Const sFktName As String = "MovePrevious"
    Static asParameterName() As String = New String() {"KennungLesen"}
    Try
      ClntOrbHelper.prc_vv(CheckRef, sFktName, asParameterName, KennungLesen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Sends the row count as an Integer; unlike Move, there is no optional second argument.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer) Implements IWartungseintrag.Requery
    Const sFktName As String = "Requery"
    Static asParameterName() As String = New String() {"nZeilen"}
    Try
      ClntOrbHelper.prc_vl(CheckRef, sFktName, asParameterName, nZeilen)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, -2146828288 + ex.number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Overrides only to attach the base property to IWartungseintrag; reads and writes go straight
  ''' to MyBase with no remote call.
  ''' </summary>
  Public Overloads Overrides Property StringRef() As String Implements IWartungseintrag.StringRef
    Get
      Return MyBase.StringRef
    End Get
    Set(value As String)
      MyBase.StringRef = value
    End Set
  End Property
  
  ''' <summary>
  ''' Same delegation to MyBase as StringRef, exposing the base class's NoDestroy flag through the
  ''' COM interface.
  ''' </summary>
  Public Overloads Overrides Property NoDestroy() As Boolean Implements IWartungseintrag.NoDestroy
    Get
      Return MyBase.NoDestroy
    End Get
    Set(value As Boolean)
      MyBase.NoDestroy = value
    End Set
  End Property
  
  'Properties, die abweichende Parameter haben oder andere
  'technische Klassen zurückliefern.
  
  <ComVisible(False)>
  Public Function RecordLesen() As Record
    ' New Object(14) creates fifteen elements, indexes 0 to 14, one per ByRef parameter of
    ' WartungseintragLesen.
    Dim dummy = New Object(14) {}
    ' Passing array elements ByRef makes the helper write straight into the array slots, so after
    ' this call dummy holds the remote values in parameter order.
    WartungseintragLesen(dummy(0), dummy(1), dummy(2), dummy(3), dummy(4), dummy(5), dummy(6), dummy(7), dummy(8), dummy(9), dummy(10), dummy(11), dummy(12), dummy(13), dummy(14))
    ' Convert.ToInt32 turns a Nothing slot into 0 and throws if the value is not numeric text or a
    ' number; Convert.ToString turns Nothing into an empty string; vHinweis is copied unconverted.
    ' Priority 3 thus becomes "3" and the date becomes its text form.
    RecordLesen = New Record With {
      .nNummer = Convert.ToInt32(dummy(0)),
      .sKennung = Convert.ToString(dummy(1)),
      .sBezeichnung = Convert.ToString(dummy(2)),
      .vHinweis = dummy(3),
      .sTyp = Convert.ToString(dummy(4)),
      .sTypAnfrage = Convert.ToString(dummy(5)),
      .lPriorität = Convert.ToString(dummy(6)),
      .sTicketIntern = Convert.ToString(dummy(7)),
      .sTicketIXRORIO = Convert.ToString(dummy(8)),
      .sStatus = Convert.ToString(dummy(9)),
      .dDatum = Convert.ToString(dummy(10)),
      .sMandant = Convert.ToString(dummy(11)),
      .sBenutzer = Convert.ToString(dummy(12)),
      .sRückmeldung = Convert.ToString(dummy(13)),
      .sMitarbeiterIXRORIO = Convert.ToString(dummy(14))}
  End Function
  
  <ComVisible(False)>
  Public Sub RecordSchreiben(ByVal r As Record)
    ' Kennung is copied into an Object local and passed first, followed by the other record fields
    ' in the parameter order of WartungseintragSchreiben; nNummer is not sent because that method
    ' has no parameter for it.
    Dim dummy As Object = r.sKennung
    ' lPriorität and dDatum go over as the strings held in the record, not as Integer and Date, so
    ' the remote side receives their text form.
    WartungseintragSchreiben(dummy, r.sBezeichnung, r.vHinweis, r.sTyp, r.sTypAnfrage, r.lPriorität, r.sTicketIntern, r.sTicketIXRORIO, r.sStatus, r.dDatum, r.sMandant, r.sBenutzer, r.sRückmeldung, r.sMitarbeiterIXRORIO)
  End Sub
  
End Class
