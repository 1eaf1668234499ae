' Wraps a server-side object in a COM-visible .NET class. Every member except RecordLesen,
' RecordSchreiben, getId, ClassName, StringRef and NoDestroy works the same way: it takes an
' operation name and a list of argument names, passes them with its arguments and the reference
' from CheckRef to a ClntOrbHelper routine, and turns any PCSVBException into a COMException. No
' member stores a field value, so every property read, cursor move or edit makes a fresh helper
' call. RecordLesen and RecordSchreiben are hidden from COM. They pack the outputs of
' KrankenkassenGruppeLesen into a Record and pass a Record's fields to
' KrankenkassenGruppeSchreiben.
Imports System
Imports Microsoft.VisualBasic
''' <summary>
''' The fixed Guid and ProgId give COM clients a stable identity for the class.
''' ClassInterfaceType.None stops an automatic class interface from being generated, so COM callers
''' reach the members only through IKrankenkassengruppe, which is named as the default interface.
''' Changing the Guid or ProgId changes the identity that registered clients look up.
''' </summary>
<Global.System.Runtime.InteropServices.ComVisible(True),  _
 Global.System.Runtime.InteropServices.Guid("17150E25-C272-54F0-85B0-FB107C0DDADD"),  _
 Global.System.Runtime.InteropServices.ProgId("PriteRia.Krankenkassengruppe"),  _
 Global.System.Runtime.InteropServices.ClassInterface(Global.System.Runtime.InteropServices.ClassInterfaceType.None),  _
 Global.System.Runtime.InteropServices.ComDefaultInterface(GetType(IKrankenkassengruppe))>  _
Public NotInheritable Class Krankenkassengruppe
    Inherits PCSObject
    Implements IKrankenkassengruppe

    ''' <summary>
    ''' Constant returned by getId; every instance reports the same id, whatever CheckRef refers to.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/Krankenkassengruppe:1.0"
    ''' <summary>
    ''' Constant handed back through the ClassName override.
    ''' </summary>
    Private Const _sClassName As String = "Krankenkassengruppe"

    ''' <summary>
    ''' Value type holding one full set of the 33 outputs of KrankenkassenGruppeLesen. It is marked
    ''' Serializable for .NET serialization and hidden from COM, which reaches the same data through
    ''' the ByRef methods instead. Because it is a structure, assigning or passing a Record copies
    ''' all fields.
    ''' </summary>
    <Global.System.Serializable, Global.System.Runtime.InteropServices.ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' Record key; RecordSchreiben returns the value it holds after the write call, not
        ''' necessarily this one.
        ''' </summary>
        Public Nummer As Int32
        Public IK As String
        Public Name As String
        Public Straße As String
        Public PLZ As String
        Public Ort As String
        Public Telefon As String
        Public Hinweis As String
        Public AnsprechPartner As String
        Public AnsprechpartnerDirektruf As String
        Public AnsprechpartnerTelefon As String
        Public AnsprechpartnerFax As String
        Public AnsprechpartnerVertreter As String
        ''' <summary>
        ''' Kept as Object because RecordLesen copies slot 13 without conversion, so it keeps
        ''' whatever runtime type the read produced, including Nothing. It is not among the values
        ''' RecordSchreiben passes on.
        ''' </summary>
        Public Bindungen As Object
        ''' <summary>
        ''' Filled from slot 14 by Convert.ToInt32. Like KommunikationsPartner below, it is read
        ''' into the record but never written back by RecordSchreiben.
        ''' </summary>
        Public InhausPartner As Int32
        Public KommunikationsPartner As Int32
        Public Typ As String
        Public IsExternerIP As Boolean
        Public KostenträgerArt As String
        Public KostenträgerTyp As String
        Public Bundesland As String
        Public IsAnzeige As Boolean
        Public IsKTIKersetzen As Boolean
        ''' <summary>
        ''' Copied unconverted from slot 23, like Bindungen, but unlike Bindungen it is passed to
        ''' KrankenkassenGruppeSchreiben.
        ''' </summary>
        Public ProduktionsAufnahme As Object
        Public IsKOUBAbwarten301 As Boolean
        Public IsLEinUNB302 As Boolean
        ''' <summary>
        ''' Filled with Convert.ToByte, so the read value must lie between 0 and 255. For example,
        ''' 256 throws OverflowException and aborts the whole of RecordLesen.
        ''' </summary>
        Public KostenträgerRückmeldung As Byte
        Public IsKTIKersetzen302 As Boolean
        Public IsKTIKersetzen105 As Boolean
        Public IsKTIKersetzen295 As Boolean
        Public KeinePrüfungAufKVDaten As Boolean
        Public Nur1OPS301 As Boolean
        Public HinweisText As Int32
    End Structure

    ''' <summary>
    ''' Gets every field in one KrankenkassenGruppeLesen call, then converts each slot to its Record
    ''' field type. The index of each es slot must equal the position of the matching parameter in
    ''' KrankenkassenGruppeLesen. Inserting a parameter there shifts every later index here.
    ''' </summary>
    <Global.System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordLesen() As Record
        Dim r As New Record()
        ' Dim es(32) declares an upper bound of 32, giving 33 slots (0 to 32), one per ByRef
        ' parameter. All start as Nothing.
        Dim es(32) As Object
        ' Array elements passed to ByRef Object parameters are passed by reference, so anything
        ' the callee stores in a parameter lands directly in the matching slot.
        KrankenkassenGruppeLesen(es(0), es(1), es(2), es(3), es(4), es(5), es(6), es(7), es(8), es(9), es(10), es(11), es(12), es(13), es(14), es(15), es(16), es(17), es(18), es(19), es(20), es(21), es(22), es(23), es(24), es(25), es(26), es(27), es(28), es(29), es(30), es(31), es(32))
        ' Convert maps Nothing to a default: 0 for numbers, an empty string for strings, False for
        ' Booleans. A slot left unset therefore never throws. A string such as "12" is parsed to
        ' 12, while one that does not parse, such as "x", throws FormatException.
        r.Nummer = Convert.ToInt32(es(0))
        r.IK = Convert.ToString(es(1))
        r.Name = Convert.ToString(es(2))
        r.Straße = Convert.ToString(es(3))
        r.PLZ = Convert.ToString(es(4))
        r.Ort = Convert.ToString(es(5))
        r.Telefon = Convert.ToString(es(6))
        r.Hinweis = Convert.ToString(es(7))
        r.AnsprechPartner = Convert.ToString(es(8))
        r.AnsprechpartnerDirektruf = Convert.ToString(es(9))
        r.AnsprechpartnerTelefon = Convert.ToString(es(10))
        r.AnsprechpartnerFax = Convert.ToString(es(11))
        r.AnsprechpartnerVertreter = Convert.ToString(es(12))
        ' Taken as is, without conversion, so the record holds the same object the read produced
        ' in slot 13.
        r.Bindungen = es(13)
        r.InhausPartner = Convert.ToInt32(es(14))
        r.KommunikationsPartner = Convert.ToInt32(es(15))
        r.Typ = Convert.ToString(es(16))
        ' Convert.ToBoolean accepts Booleans, numbers (any non-zero value gives True) and the
        ' strings "True" and "False". Any other string throws FormatException.
        r.IsExternerIP = Convert.ToBoolean(es(17))
        r.KostenträgerArt = Convert.ToString(es(18))
        r.KostenträgerTyp = Convert.ToString(es(19))
        r.Bundesland = Convert.ToString(es(20))
        r.IsAnzeige = Convert.ToBoolean(es(21))
        r.IsKTIKersetzen = Convert.ToBoolean(es(22))
        r.ProduktionsAufnahme = es(23)
        r.IsKOUBAbwarten301 = Convert.ToBoolean(es(24))
        r.IsLEinUNB302 = Convert.ToBoolean(es(25))
        r.KostenträgerRückmeldung = Convert.ToByte(es(26))
        r.IsKTIKersetzen302 = Convert.ToBoolean(es(27))
        r.IsKTIKersetzen105 = Convert.ToBoolean(es(28))
        r.IsKTIKersetzen295 = Convert.ToBoolean(es(29))
        r.KeinePrüfungAufKVDaten = Convert.ToBoolean(es(30))
        r.Nur1OPS301 = Convert.ToBoolean(es(31))
        r.HinweisText = Convert.ToInt32(es(32))
        Return r
    End Function

    ''' <summary>
    ''' Writes a Record through KrankenkassenGruppeSchreiben and returns the Nummer that call leaves
    ''' behind. Only the 30 values that method accepts are passed. Bindungen, InhausPartner and
    ''' KommunikationsPartner in r are ignored, so a Record that is read, changed and written back
    ''' does not carry those three.
    ''' </summary>
    <Global.System.Runtime.InteropServices.ComVisible(False)> _
    Public Function RecordSchreiben(r As Record) As Int32
        ' Nummer is the only ByRef parameter of KrankenkassenGruppeSchreiben. Holding it in an
        ' Object local gives the call a variable to write into, which is then read back below. r
        ' itself is a ByVal copy of the caller's structure, so writing into r would not reach the
        ' caller anyway.
        Dim Nummer_ As Object = r.Nummer
        ' The arguments are positional and must follow the parameter order of
        ' KrankenkassenGruppeSchreiben. That order differs from the Record layout: Typ comes
        ' directly after AnsprechpartnerVertreter because the three unwritten fields are missing.
        KrankenkassenGruppeSchreiben(Nummer_, r.IK, r.Name, r.Straße, r.PLZ, r.Ort, r.Telefon, r.Hinweis, r.AnsprechPartner, r.AnsprechpartnerDirektruf, r.AnsprechpartnerTelefon, r.AnsprechpartnerFax, r.AnsprechpartnerVertreter, r.Typ, _
         r.IsExternerIP, r.KostenträgerArt, r.KostenträgerTyp, r.Bundesland, r.IsAnzeige, r.IsKTIKersetzen, r.ProduktionsAufnahme, r.IsKOUBAbwarten301, r.IsLEinUNB302, r.KostenträgerRückmeldung, r.IsKTIKersetzen302, r.IsKTIKersetzen105, r.IsKTIKersetzen295, r.KeinePrüfungAufKVDaten, r.Nur1OPS301, r.HinweisText)
        ' If r.Nummer is 5 and the call leaves Nummer_ untouched, 5 is returned. If the call
        ' stores 12 there, 12 is returned. A non-numeric value left in Nummer_ makes
        ' Convert.ToInt32 throw.
        Return Convert.ToInt32(Nummer_)
    End Function
    ''' <summary>
    ''' Returns the constant without calling CheckRef or the helper, unlike the remote members
    ''' below.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Supplies the class name constant through the property that PCSObject declares as
    ''' overridable.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Shows the pattern every remote member repeats. strPN names the operation, aNames lists the
    ''' argument names in the same order the arguments follow, and CheckRef supplies the reference
    ''' the helper works on. The result is returned as Object, with no conversion or shape check
    ''' here.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements IKrankenkassengruppe.Export
        Const strPN As String = "Export"
        ' A Static local in an instance method is initialized once per instance on first use and
        ' then reused, so the names array is not rebuilt on every call. Its order must match the
        ' argument order in the helper call.
        Static aNames() As String = {"isStruktur"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef(), strPN, aNames, isStruktur))
        Catch orbexception As PCSVBException
            ' The COM error code is the fixed base -2146828288 plus the server error number. For
            ' example, number 91 gives -2146828197. The description text is passed through
            ' unchanged. Only PCSVBException is translated; any other exception propagates as it
            ' is.
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' The operation name passed is "_Import", with a leading underscore, not the .NET method name.
    ''' Renaming the method does not change what is requested.
    ''' </summary>
    Public Sub Import([vVorgabe] As Object, Optional vDummy As Object = Nothing) Implements IKrankenkassengruppe.Import
        Const strPN As String = "_Import"
        Static aNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' vDummy is forwarded even though nothing else uses it. When it is omitted, Nothing
            ' goes in its place.
            ClntOrbHelper.prc_vvvv(CheckRef(), strPN, aNames, [vVorgabe], vDummy)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' aNames is empty because the operation takes no arguments. The helper's Object result is
    ''' returned as it is.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IKrankenkassengruppe.ObjektLeseFelder
        Const strPN As String = "ObjektLeseFelder"
        Static aNames() As String = {}
        Try
            Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape as ObjektLeseFelder; only strPN differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements IKrankenkassengruppe.ObjektSchreibFelder
        Const strPN As String = "ObjektSchreibFelder"
        Static aNames() As String = {}
        Try
            Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Again only strPN differs. A misspelling in any of these operation strings would go unnoticed
    ''' by the compiler.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements IKrankenkassengruppe.ObjektIdentifikationsFelder
        Const strPN As String = "ObjektIdentifikationsFelder"
        Static aNames() As String = {}
        Try
            Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Reads all 33 fields in one call. Every parameter is an optional ByRef Object, so a caller
    ''' can name only the variables it wants, e.g. KrankenkassenGruppeLesen(Name:=n). Each omitted
    ''' argument is given a temporary holding Nothing. The parameter list, aNames and the helper
    ''' arguments must stay in the same order, because RecordLesen depends on that order by index.
    ''' </summary>
    Public Sub KrankenkassenGruppeLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Straße As Object = Nothing, Optional ByRef PLZ As Object = Nothing, Optional ByRef Ort As Object = Nothing, Optional ByRef Telefon As Object = Nothing, _
                                        Optional ByRef Hinweis As Object = Nothing, Optional ByRef AnsprechPartner As Object = Nothing, Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, Optional ByRef AnsprechpartnerTelefon As Object = Nothing, Optional ByRef AnsprechpartnerFax As Object = Nothing, Optional ByRef AnsprechpartnerVertreter As Object = Nothing, _
                                        Optional ByRef Bindungen As Object = Nothing, Optional ByRef InhausPartner As Object = Nothing, Optional ByRef KommunikationsPartner As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef IsExternerIP As Object = Nothing, Optional ByRef KostenträgerArt As Object = Nothing, Optional ByRef KostenträgerTyp As Object = Nothing, Optional ByRef Bundesland As Object = Nothing, Optional ByRef IsAnzeige As Object = Nothing, Optional ByRef IsKTIKersetzen As Object = Nothing, Optional ByRef ProduktionsAufnahme As Object = Nothing, _
                                        Optional ByRef IsKOUBAbwarten301 As Object = Nothing, Optional ByRef IsLEinUNB302 As Object = Nothing, Optional ByRef KostenträgerRückmeldung As Object = Nothing, Optional ByRef IsKTIKersetzen302 As Object = Nothing, Optional ByRef IsKTIKersetzen105 As Object = Nothing, Optional ByRef IsKTIKersetzen295 As Object = Nothing, Optional ByRef KeinePrüfungAufKVDaten As Object = Nothing, Optional ByRef Nur1OPS301 As Object = Nothing, Optional ByRef HinweisText As Object = Nothing) Implements IKrankenkassengruppe.KrankenkassenGruppeLesen
        Const strPN As String = "KrankenkassenGruppeLesen"
        ' 33 names, one per parameter in declaration order. Adding a field means changing the
        ' signature, this array, the helper call, Record and RecordLesen together.
        Static aNames() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "Bindungen", "InhausPartner", "KommunikationsPartner", "Typ", "IsExternerIP", "KostenträgerArt", "KostenträgerTyp", "Bundesland", "IsAnzeige", "IsKTIKersetzen", "ProduktionsAufnahme", "IsKOUBAbwarten301", "IsLEinUNB302", "KostenträgerRückmeldung", "IsKTIKersetzen302", "IsKTIKersetzen105", "IsKTIKersetzen295", "KeinePrüfungAufKVDaten", "Nur1OPS301", "HinweisText"}
        Try
            ' The parameters themselves are passed on, and they are ByRef, so values the helper
            ' stores in them reach the caller's variables.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), strPN, aNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, Bindungen, InhausPartner, KommunikationsPartner, Typ, IsExternerIP, KostenträgerArt, KostenträgerTyp, Bundesland, IsAnzeige, IsKTIKersetzen, ProduktionsAufnahme, IsKOUBAbwarten301, IsLEinUNB302, KostenträgerRückmeldung, IsKTIKersetzen302, IsKTIKersetzen105, IsKTIKersetzen295, KeinePrüfungAufKVDaten, Nur1OPS301, HinweisText)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Four optional ByRef outputs, passed on in the same way as in KrankenkassenGruppeLesen.
    ''' Unlike several operation names in this class, the argument names here keep their umlauts.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IKrankenkassengruppe.ModifikationsNachweisLesen
        Const strPN As String = "ModifikationsNachweisLesen"
        Static aNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(), strPN, aNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Only Nummer is ByRef. The other 29 parameters are ByVal, so the caller's variables for them
    ''' stay unchanged whatever the helper does. Omitted arguments arrive as Nothing and are
    ''' forwarded as Nothing.
    ''' </summary>
    Public Sub KrankenkassenGruppeSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal IK As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Straße As Object = Nothing, Optional ByVal PLZ As Object = Nothing, Optional ByVal Ort As Object = Nothing, Optional ByVal Telefon As Object = Nothing, Optional ByVal Hinweis As Object = Nothing, _
                                         Optional ByVal AnsprechPartner As Object = Nothing, Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, Optional ByVal AnsprechpartnerTelefon As Object = Nothing, Optional ByVal AnsprechpartnerFax As Object = Nothing, Optional ByVal AnsprechpartnerVertreter As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal IsExternerIP As Object = Nothing, Optional ByVal KostenträgerArt As Object = Nothing, Optional ByVal KostenträgerTyp As Object = Nothing, Optional ByVal Bundesland As Object = Nothing, _
                                         Optional ByVal IsAnzeige As Object = Nothing, Optional ByVal IsKTIKersetzen As Object = Nothing, Optional ByVal ProduktionsAufnahme As Object = Nothing, Optional ByVal IsKOUBAbwarten301 As Object = Nothing, Optional ByVal IsLEinUNB302 As Object = Nothing, Optional ByVal KostenträgerRückmeldung As Object = Nothing, Optional ByVal IsKTIKersetzen302 As Object = Nothing, Optional ByVal IsKTIKersetzen105 As Object = Nothing, Optional ByVal IsKTIKersetzen295 As Object = Nothing, Optional ByVal KeinePrüfungAufKVDaten As Object = Nothing, Optional ByVal Nur1OPS301 As Object = Nothing, Optional ByVal HinweisText As Object = Nothing) Implements IKrankenkassengruppe.KrankenkassenGruppeSchreiben
        Const strPN As String = "KrankenkassenGruppeSchreiben"
        ' 30 names. Bindungen, InhausPartner and KommunikationsPartner are absent, so from Typ
        ' onward the positions no longer line up with the read list in KrankenkassenGruppeLesen.
        Static aNames() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "Typ", "IsExternerIP", "KostenträgerArt", "KostenträgerTyp", "Bundesland", "IsAnzeige", "IsKTIKersetzen", "ProduktionsAufnahme", "IsKOUBAbwarten301", "IsLEinUNB302", "KostenträgerRückmeldung", "IsKTIKersetzen302", "IsKTIKersetzen105", "IsKTIKersetzen295", "KeinePrüfungAufKVDaten", "Nur1OPS301", "HinweisText"}
        Try
            ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), strPN, aNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, Typ, IsExternerIP, KostenträgerArt, KostenträgerTyp, Bundesland, IsAnzeige, IsKTIKersetzen, ProduktionsAufnahme, _
             IsKOUBAbwarten301, IsLEinUNB302, KostenträgerRückmeldung, IsKTIKersetzen302, IsKTIKersetzen105, IsKTIKersetzen295, KeinePrüfungAufKVDaten, Nur1OPS301, HinweisText)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Every read calls the helper, and nothing is cached, so two reads in a row make two calls.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements IKrankenkassengruppe.Nummer
        Get
            Const strPN As String = "get_Nummer"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnl_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Default property, so obj("Name") in VB means obj.Feld("Name"). The field name is forwarded
    ''' without any check, and no list of valid names is kept here.
    ''' </summary>
    Default Public Property Feld(sFeldName As String) As Object Implements IKrankenkassengruppe.Feld
        Get
            Const strPN As String = "get_Feld"
            Static aNames() As String = {"sFeldName"}
            Try
                Return (ClntOrbHelper.fnv_vs(CheckRef(), strPN, aNames, sFeldName))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
        Set(value As Object)
            ' The setter uses put_Feld and passes the name first, then the value, in the order
            ' given by aNames.
            Const strPN As String = "put_Feld"
            Static aNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), strPN, aNames, sFeldName, value)
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only. The Object result is returned unconverted.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements IKrankenkassengruppe.ObjektKennung
        Get
            Const strPN As String = "get_ObjektKennung"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The only member here that reads a String result through fns_ apart from the IK getter.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements IKrankenkassengruppe.ObjektEintrag
        Get
            Const strPN As String = "get_ObjektEintrag"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fns_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same shape as ObjektKennung under its own operation name.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements IKrankenkassengruppe.ObjektKriterien
        Get
            Const strPN As String = "get_ObjektKriterien"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional; when it is left out, Nothing is forwarded in its place.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IKrankenkassengruppe.RecordSetAusgabe
        Const strPN As String = "RecordSetAusgabe"
        Static aNames() As String = {"sFelder"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef(), strPN, aNames, sFelder))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' The operation string spells ü as "ue", so it differs from the method name. Only the string
    ''' reaches the helper.
    ''' </summary>
    Public Sub SchlüsselAbholen() Implements IKrankenkassengruppe.SchlüsselAbholen
        Const strPN As String = "SchluesselAbholen"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same spelling rule as SchlüsselAbholen: the method name has ü, the passed string
    ''' has ue.
    ''' </summary>
    Public Sub SchlüsselBeantragen() Implements IKrankenkassengruppe.SchlüsselBeantragen
        Const strPN As String = "SchluesselBeantragen"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Both umlauts are spelled out in the string: ü as "ue" and Ü as "Ue".
    ''' </summary>
    Public Sub CoCoNetSchlüsselÜbernehmen() Implements IKrankenkassengruppe.CoCoNetSchlüsselÜbernehmen
        Const strPN As String = "CoCoNetSchluesselUebernehmen"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' The only member here with a strongly typed array parameter. It is ByRef, so an array the
    ''' helper puts into vDateiInhalt replaces the caller's variable.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array) Implements IKrankenkassengruppe.ZertifikatSchlüsselAusDateiEinlesen
        Const strPN As String = "ZertifikatSchluesselAusDateiEinlesen"
        Static aNames() As String = {"vDateiInhalt"}
        Try
            ClntOrbHelper.prc_ray(CheckRef(), strPN, aNames, vDateiInhalt)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' The session id is forwarded as given; no check for Nothing or an empty string is made here.
    ''' </summary>
    Public Sub OpenObject(sSessionId As String) Implements IKrankenkassengruppe.OpenObject
        Const strPN As String = "OpenObject"
        Static aNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), strPN, aNames, sSessionId)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments; like every remote call, it goes through CheckRef first.
    ''' </summary>
    Public Sub CloseObject() Implements IKrankenkassengruppe.CloseObject
        Const strPN As String = "CloseObject"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Three optional arguments, each forwarded as Nothing when omitted. The interface member is
    ''' spelled OpenRecordset; VB names are case-insensitive, so the Implements clause still binds.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IKrankenkassengruppe.OpenRecordset
        Const strPN As String = "OpenRecordSet"
        Static aNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef(), strPN, aNames, sWhere, sSortedBy, bNoReadFirst)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments. Like OpenRecordSet, it keeps no cursor state on this side.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IKrankenkassengruppe.CloseRecordSet
        Const strPN As String = "CloseRecordSet"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' A property with a parameter. The getter passes sFelder alone under get_RecordSet; the setter
    ''' passes sFelder and then value under put_RecordSet.
    ''' </summary>
    Public Property RecordSet(sFelder As Object) As Object Implements IKrankenkassengruppe.RecordSet
        Get
            Const strPN As String = "get_RecordSet"
            Static aNames() As String = {"sFelder"}
            Try
                Return (ClntOrbHelper.fnv_vv(CheckRef(), strPN, aNames, sFelder))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
        Set(value As Object)
            Const strPN As String = "put_RecordSet"
            Static aNames() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), strPN, aNames, sFelder, value)
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same call shape as RecordSetAusgabe under the name Objekt.
    ''' </summary>
    Public Function Objekt(Optional sFelder As Object = Nothing) As Object Implements IKrankenkassengruppe.Objekt
        Const strPN As String = "Objekt"
        Static aNames() As String = {"sFelder"}
        Try
            Return (ClntOrbHelper.fnv_vv(CheckRef(), strPN, aNames, sFelder))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only list result, fetched anew on every access.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements IKrankenkassengruppe.Liste
        Get
            Const strPN As String = "get_Liste"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnv_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef String, so the helper can write back into the caller's variable. Where is
    ''' forwarded exactly as given, with no quoting or validation here.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, Where As String) As Object Implements IKrankenkassengruppe.FeldLesen
        Const strPN As String = "FeldLesen"
        Static aNames() As String = {"Feld", "Where"}
        Try
            Return (ClntOrbHelper.fnv_rsvs(CheckRef(), strPN, aNames, Feld, Where))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is an untyped Object, so any array or value the caller supplies is forwarded.
    ''' </summary>
    Public Function FelderLesen(Felder As Object, Where As String) As Object Implements IKrankenkassengruppe.FelderLesen
        Const strPN As String = "FelderLesen"
        Static aNames() As String = {"Felder", "Where"}
        Try
            Return (ClntOrbHelper.fnv_vvvs(CheckRef(), strPN, aNames, Felder, Where))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Same call shape and arguments as FelderLesen; only the operation name differs.
    ''' </summary>
    Public Function RecordSetLesen(Felder As Object, Where As String) As Object Implements IKrankenkassengruppe.RecordsetLesen
        Const strPN As String = "RecordSetLesen"
        Static aNames() As String = {"Felder", "Where"}
        Try
            Return (ClntOrbHelper.fnv_vvvs(CheckRef(), strPN, aNames, Felder, Where))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' Get and set are separate helper calls, get_AbsolutePosition and put_AbsolutePosition;
    ''' nothing is kept between them.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements IKrankenkassengruppe.AbsolutePosition
        Get
            Const strPN As String = "get_AbsolutePosition"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnl_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
        Set(value As Integer)
            ' The new position is forwarded as given, with no range check on this side.
            Const strPN As String = "put_AbsolutePosition"
            Static aNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), strPN, aNames, value)
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read fresh on each access, so a loop that tests EOF after every MoveNext makes two helper
    ''' calls per row.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements IKrankenkassengruppe.EOF
        Get
            Const strPN As String = "get_EOF"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnb_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An Integer read through the same helper as Nummer and AbsolutePosition, under its own name.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements IKrankenkassengruppe.RowCount
        Get
            Const strPN As String = "get_RowCount"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fnl_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The drawn number is only returned, not stored; a caller must pass it on itself where it is
    ''' needed.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IKrankenkassengruppe.NummerZiehen
        Const strPN As String = "NummerZiehen"
        Static aNames() As String = {}
        Try
            Return (ClntOrbHelper.fnl_(CheckRef(), strPN, aNames))
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Function

    ''' <summary>
    ''' No arguments and no result; any failure surfaces only as the translated COMException.
    ''' </summary>
    Public Sub Edit() Implements IKrankenkassengruppe.Edit
        Const strPN As String = "Edit"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and forwarded as Nothing when omitted.
    ''' </summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing) Implements IKrankenkassengruppe.AddNew
        Const strPN As String = "AddNew"
        Static aNames() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, nNummer)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' No arguments, like Edit.
    ''' </summary>
    Public Sub Update() Implements IKrankenkassengruppe.Update
        Const strPN As String = "Update"
        Static aNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), strPN, aNames)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer is optional and forwarded as Nothing when omitted, in the same way as in AddNew.
    ''' </summary>
    Public Sub Delete(Optional Nummer As Object = Nothing) Implements IKrankenkassengruppe.Delete
        Const strPN As String = "Delete"
        Static aNames() As String = {"Nummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, Nummer)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a required Integer. KennungLesen is optional and forwarded as Nothing when
    ''' omitted.
    ''' </summary>
    Public Sub Move([nZeilen] As Integer, Optional KennungLesen As Object = Nothing) Implements IKrankenkassengruppe.Move
        Const strPN As String = "Move"
        Static aNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef(), strPN, aNames, [nZeilen], KennungLesen)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Each of MoveFirst, MoveLast, MoveNext and MovePrevious forwards one optional KennungLesen
    ''' under its own operation name.
    ''' </summary>
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements IKrankenkassengruppe.MoveFirst
        Const strPN As String = "MoveFirst"
        Static aNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, KennungLesen)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst; only strPN differs.
    ''' </summary>
    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements IKrankenkassengruppe.MoveLast
        Const strPN As String = "MoveLast"
        Static aNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, KennungLesen)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape again. Each call reaches the helper, so stepping through n rows costs n calls.
    ''' </summary>
    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements IKrankenkassengruppe.MoveNext
        Const strPN As String = "MoveNext"
        Static aNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, KennungLesen)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Last of the four single-argument Move variants.
    ''' </summary>
    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements IKrankenkassengruppe.MovePrevious
        Const strPN As String = "MovePrevious"
        Static aNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), strPN, aNames, KennungLesen)
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' Takes a required Integer, with the same argument name as Move uses.
    ''' </summary>
    Public Sub Requery([nZeilen] As Integer) Implements IKrankenkassengruppe.Requery
        Const strPN As String = "Requery"
        Static aNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), strPN, aNames, [nZeilen])
        Catch orbexception As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
        End Try
    End Sub

    ''' <summary>
    ''' String property backed by get_IK and put_IK calls. RecordLesen gets IK through
    ''' KrankenkassenGruppeLesen instead, so the two paths are separate calls.
    ''' </summary>
    Public Property IK() As String Implements IKrankenkassengruppe.IK
        Get
            Const strPN As String = "get_IK"
            Static aNames() As String = {}
            Try
                Return (ClntOrbHelper.fns_(CheckRef(), strPN, aNames))
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Get
        Set(value As String)
            Const strPN As String = "put_IK"
            Static aNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), strPN, aNames, value)
            Catch orbexception As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(orbexception.p_description, -2146828288 + orbexception.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Forwards to PCSObject. Overriding it here lets the Implements clause bind the interface
    ''' member to the base behaviour.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements IKrankenkassengruppe.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards both get and set to PCSObject, in the same way as StringRef.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements IKrankenkassengruppe.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property
End Class
