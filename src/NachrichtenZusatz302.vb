''' <summary>
''' Exposes to COM a client-side proxy for a remote record object, and keeps no data of its own.
''' Every member forwards to a ClntOrbHelper call, passing CheckRef, a remote operation name and an
''' array of parameter names, followed by the argument values. Any PCSVBException is turned into a
''' COMException, so COM callers receive an HRESULT instead of a .NET exception. The only state used
''' is what the base PCSObject holds behind CheckRef, StringRef and NoDestroy, plus the per-instance
''' static name arrays. Record, RecordLesen and RecordSchreiben give .NET callers a typed view over
''' the 22-value NachrichtenZusatz302Lesen call and the 21-value NachrichtenZusatz302Schreiben call.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("AEC2EC04-A1E7-56BC-BE88-4237B0EE531B")> _
<System.Runtime.InteropServices.ProgId("PriteRia.NachrichtenZusatz302")> _
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
<System.Runtime.InteropServices.ComDefaultInterface(GetType(INachrichtenZusatz302))> _
Public NotInheritable Class NachrichtenZusatz302
    Inherits PCSObject
    Implements INachrichtenZusatz302

    ''' <summary>
    ''' COM needs a public parameterless constructor to create the class through its ProgId. This
    ''' one only runs the base constructor, so creating an instance makes no remote call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returned by getId. It has the CORBA repository-id form: "IDL:", then a scoped type name,
    ''' then ":" and a version. Changing it changes the type identity this proxy reports.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/NachrichtenZusatz302:1.0"
    ''' <summary>
    ''' Returned through the ClassName override, which is the only place this file reads it.
    ''' </summary>
    Const _sClassName As String = "NachrichtenZusatz302"

    ''' <summary>
    ''' Returns the fixed repository id and never calls the remote side, so it works even before
    ''' CheckRef is usable.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Because the parameter has no As clause, it is an Object. When it is omitted, Nothing is
    ''' forwarded under the name "isStruktur". The Object result from the helper is returned
    ''' unchanged.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur = Nothing) Implements INachrichtenZusatz302.Export
        ' A Static local in an instance method is created once per instance and reused on later
        ' calls. Its names must match the values that follow in the helper call, one for one and
        ' in the same order. A name added or reordered here without the matching argument pairs
        ' names and values wrongly.
        Static asNames() As String = {"isStruktur"}
        Try
            ' CheckRef is the first argument of every remote call in this class. The string is the
            ' operation name the remote side receives, so it must stay exactly as spelled,
            ' whatever the VB member is called.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", asNames, isStruktur)
        Catch ex As PCSVBException
            ' The HRESULT has the failure bit set and facility 0x0A, with the exception number
            ' added into the low 16 bits. For example, ex.number 5 gives &H800A0005. The facility
            ' field stays intact only while ex.number is between 0 and &HFFFF. Every other catch
            ' block in this class uses the same mapping.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The brackets let the keyword Import serve as a member name. The remote operation is
    ''' "_Import", with a leading underscore, so renaming this member must not touch that string.
    ''' </summary>
    Public Sub [Import](ByVal vVorgabe, Optional ByVal vDummy = Nothing) Implements INachrichtenZusatz302.Import
        Static asNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' Both values are untyped. vDummy is forwarded as Nothing when omitted, so the remote
            ' side always receives two named values.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", asNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The empty name array matches a call that sends no values after the operation name. The
    ''' result is an untyped Object taken directly from the helper.
    ''' </summary>
    Public Function ObjektLeseFelder() Implements INachrichtenZusatz302.ObjektLeseFelder
        Static asNames() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Counterpart of ObjektLeseFelder that asks for the writable fields. It uses the same
    ''' zero-argument helper form and differs only in the operation name.
    ''' </summary>
    Public Function ObjektSchreibFelder() Implements INachrichtenZusatz302.ObjektSchreibFelder
        Static asNames() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All 22 parameters are ByRef so that values coming back from the remote call land in the
    ''' caller's variables. RecordLesen depends on this. An omitted argument is bound to a hidden
    ''' temporary, so whatever is written to it is lost.
    ''' </summary>
    Public Sub NachrichtenZusatz302Lesen(Optional ByRef nNummer = Nothing, Optional ByRef lNachrichtNr = Nothing, Optional ByRef sLeistungserbringerIK = Nothing, Optional ByRef sKrankenkassenIK = Nothing, Optional ByRef sAbrechnungsCode = Nothing, Optional ByRef sTarifKennzeichen = Nothing, Optional ByRef sRechnungsArt = Nothing, Optional ByRef sRechnungsNrIntern = Nothing, Optional ByRef sBelegNrIntern = Nothing, Optional ByRef sRechnungsNrExtern = Nothing, Optional ByRef sBelegNrExtern = Nothing, Optional ByRef dAbrechnungsDatum = Nothing, Optional ByRef lGesamtbetragBrutto = Nothing, Optional ByRef lGesamtbetragZuzahlung = Nothing, Optional ByRef sVerarbeitungskennzeichen = Nothing, Optional ByRef sWährung = Nothing, Optional ByRef sIKKHG = Nothing, Optional ByRef sIKKKG = Nothing, Optional ByRef lAnzahlUrbelege = Nothing, Optional ByRef sGenehmigungskennzeichen = Nothing, Optional ByRef dGenehmigungsdatum = Nothing, Optional ByRef sEinzelRechnungsNrOrg = Nothing)
        ' Position matters here. Index 0 is nNummer and index 21 is sEinzelRechnungsNrOrg.
        ' RecordLesen reads var(0) through var(21) in this same order, so any change must be made
        ' in the parameter list, this array and RecordLesen together.
        Static asNames() As String = {"nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sRechnungsNrIntern", "sBelegNrIntern", "sRechnungsNrExtern", "sBelegNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragZuzahlung", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKKG", "lAnzahlUrbelege", "sGenehmigungskennzeichen", "dGenehmigungsdatum", "sEinzelRechnungsNrOrg"}
        Try
            ' The arguments are handed straight through to the helper, without copies, so values
            ' it returns can reach the ByRef parameters above.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "NachrichtenZusatz302Lesen", asNames, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKKG, lAnzahlUrbelege, sGenehmigungskennzeichen, dGenehmigungsdatum, sEinzelRechnungsNrOrg)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Has 21 values and no nNummer, which matches Nummer being read-only and NachrichtNr, not
    ''' Nummer, leading this list. All parameters are ByVal, so nothing comes back to the caller.
    ''' </summary>
    Public Sub NachrichtenZusatz302Schreiben(Optional ByVal lNachrichtNr = Nothing, Optional ByVal sLeistungserbringerIK = Nothing, Optional ByVal sKrankenkassenIK = Nothing, Optional ByVal sAbrechnungsCode = Nothing, Optional ByVal sTarifKennzeichen = Nothing, Optional ByVal sRechnungsArt = Nothing, Optional ByVal sRechnungsNrIntern = Nothing, Optional ByVal sBelegNrIntern = Nothing, Optional ByVal sRechnungsNrExtern = Nothing, Optional ByVal sBelegNrExtern = Nothing, Optional ByVal dAbrechnungsDatum = Nothing, Optional ByVal lGesamtbetragBrutto = Nothing, Optional ByVal lGesamtbetragZuzahlung = Nothing, Optional ByVal sVerarbeitungskennzeichen = Nothing, Optional ByVal sWährung = Nothing, Optional ByVal sIKKHG = Nothing, Optional ByVal sIKKKG = Nothing, Optional ByVal lAnzahlUrbelege = Nothing, Optional ByVal sGenehmigungskennzeichen = Nothing, Optional ByVal dGenehmigungsdatum = Nothing, Optional ByVal sEinzelRechnungsNrOrg = Nothing)
        ' Same order as the Lesen list with its first entry dropped. RecordSchreiben passes the
        ' Record fields in exactly this order.
        Static asNames() As String = {"lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sRechnungsNrIntern", "sBelegNrIntern", "sRechnungsNrExtern", "sBelegNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragZuzahlung", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKKG", "lAnzahlUrbelege", "sGenehmigungskennzeichen", "dGenehmigungsdatum", "sEinzelRechnungsNrOrg"}
        Try
            ' The helper variant here differs from the one Lesen uses, and the argument count is
            ' one less. Keep both in step with the name array when changing the field list.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "NachrichtenZusatz302Schreiben", asNames, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKKG, lAnzahlUrbelege, sGenehmigungskennzeichen, dGenehmigungsdatum, sEinzelRechnungsNrOrg)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only because no "put_Nummer" operation is used anywhere in this class. A new number is
    ''' supplied through AddNew or obtained through NummerZiehen instead.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements INachrichtenZusatz302.Nummer
        Get
            Static asNames() As String = {}
            Try
                ' In VB, assigning to the property name inside Get sets the value the getter
                ' returns. The helper result is converted to Integer on that assignment.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Shows the pattern every read-write property below follows: the getter calls "get_" plus the
    ''' property name and the setter calls "put_" plus the property name. Each access is one
    ''' separate helper call, whereas NachrichtenZusatz302Lesen fetches all 22 values in one call.
    ''' </summary>
    Public Property NachrichtNr() As Integer Implements INachrichtenZusatz302.NachrichtNr
        Get
            Static asNames() As String = {}
            Try
                NachrichtNr = ClntOrbHelper.fnl_(CheckRef, "get_NachrichtNr", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            ' Setters send a single value under the name "value". A setter's name array is static
            ' and separate from its getter's.
            Static asNames() As String = {"value"}
            Try
                ' The Integer is passed on without any range check. Any validation happens on the
                ' remote side.
                ClntOrbHelper.prc_vl(CheckRef, "put_NachrichtNr", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The string getter and setter use the string helper forms. Setting the property sends the
    ''' string exactly as given, with no trimming or length check on this side.
    ''' </summary>
    Public Property LeistungserbringerIK() As String Implements INachrichtenZusatz302.LeistungserbringerIK
        Get
            Static asNames() As String = {}
            Try
                LeistungserbringerIK = ClntOrbHelper.fns_(CheckRef, "get_LeistungserbringerIK", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_LeistungserbringerIK", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Uses the same string get/put pattern as LeistungserbringerIK, with operation names that
    ''' differ only in the field name.
    ''' </summary>
    Public Property KrankenkassenIK() As String Implements INachrichtenZusatz302.KrankenkassenIK
        Get
            Static asNames() As String = {}
            Try
                KrankenkassenIK = ClntOrbHelper.fns_(CheckRef, "get_KrankenkassenIK", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_KrankenkassenIK", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A plain string round trip. The remote side sees "get_AbrechnungsCode" and
    ''' "put_AbrechnungsCode" spelled exactly like this.
    ''' </summary>
    Public Property AbrechnungsCode() As String Implements INachrichtenZusatz302.AbrechnungsCode
        Get
            Static asNames() As String = {}
            Try
                AbrechnungsCode = ClntOrbHelper.fns_(CheckRef, "get_AbrechnungsCode", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AbrechnungsCode", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' VB names are case-insensitive, but operation strings are not. These strings use
    ''' "Tarifkennzeichen" with a lower-case k, while Lesen's parameter name is "sTarifKennzeichen",
    ''' and each must stay as written.
    ''' </summary>
    Public Property Tarifkennzeichen() As String Implements INachrichtenZusatz302.Tarifkennzeichen
        Get
            Static asNames() As String = {}
            Try
                Tarifkennzeichen = ClntOrbHelper.fns_(CheckRef, "get_Tarifkennzeichen", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Tarifkennzeichen", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As with Tarifkennzeichen, the property and operation strings use "Rechnungsart", while the
    ''' Lesen and Schreiben name lists use "sRechnungsArt". Do not unify the casing of one without
    ''' the other.
    ''' </summary>
    Public Property Rechnungsart() As String Implements INachrichtenZusatz302.Rechnungsart
        Get
            Static asNames() As String = {}
            Try
                Rechnungsart = ClntOrbHelper.fns_(CheckRef, "get_Rechnungsart", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Rechnungsart", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' An internal invoice number held as a String, so leading zeros or letters pass through
    ''' unchanged.
    ''' </summary>
    Public Property RechnungsNrIntern() As String Implements INachrichtenZusatz302.RechnungsNrIntern
        Get
            Static asNames() As String = {}
            Try
                RechnungsNrIntern = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrIntern", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrIntern", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same string pattern as RechnungsNrIntern, for the internal document number.
    ''' </summary>
    Public Property BelegNrIntern() As String Implements INachrichtenZusatz302.BelegNrIntern
        Get
            Static asNames() As String = {}
            Try
                BelegNrIntern = ClntOrbHelper.fns_(CheckRef, "get_BelegNrIntern", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrIntern", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The external counterpart of RechnungsNrIntern, with its own remote operations.
    ''' </summary>
    Public Property RechnungsNrExtern() As String Implements INachrichtenZusatz302.RechnungsNrExtern
        Get
            Static asNames() As String = {}
            Try
                RechnungsNrExtern = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrExtern", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrExtern", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The external counterpart of BelegNrIntern.
    ''' </summary>
    Public Property BelegNrExtern() As String Implements INachrichtenZusatz302.BelegNrExtern
        Get
            Static asNames() As String = {}
            Try
                BelegNrExtern = ClntOrbHelper.fns_(CheckRef, "get_BelegNrExtern", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrExtern", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Uses the Date helper forms, both when reading and when writing.
    ''' </summary>
    Public Property AbrechnungsDatum() As Date Implements INachrichtenZusatz302.AbrechnungsDatum
        Get
            Static asNames() As String = {}
            Try
                AbrechnungsDatum = ClntOrbHelper.fnd_(CheckRef, "get_AbrechnungsDatum", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Date)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef, "put_AbrechnungsDatum", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The amount is a 32-bit Integer in both directions, so there is no fractional part on this
    ''' side. Values outside Integer range cannot be set through this property.
    ''' </summary>
    Public Property GesamtbetragBrutto() As Integer Implements INachrichtenZusatz302.GesamtbetragBrutto
        Get
            Static asNames() As String = {}
            Try
                GesamtbetragBrutto = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragBrutto", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragBrutto", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same Integer pattern as GesamtbetragBrutto.
    ''' </summary>
    Public Property GesamtbetragZuzahlung() As Integer Implements INachrichtenZusatz302.GesamtbetragZuzahlung
        Get
            Static asNames() As String = {}
            Try
                GesamtbetragZuzahlung = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragZuzahlung", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragZuzahlung", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Seven of the Lesen fields have no dedicated property in this class:
    ''' Verarbeitungskennzeichen, Währung, IKKHG, IKKKG, AnzahlUrbelege, Genehmigungskennzeichen and
    ''' Genehmigungsdatum. They are handled here through Lesen/Schreiben, the Record helpers or Feld
    ''' instead.
    ''' </summary>
    Public Property EinzelRechnungsNrOrg() As String Implements INachrichtenZusatz302.EinzelRechnungsNrOrg
        Get
            Static asNames() As String = {}
            Try
                EinzelRechnungsNrOrg = ClntOrbHelper.fns_(CheckRef, "get_EinzelRechnungsNrOrg", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_EinzelRechnungsNrOrg", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default makes obj("Name") shorthand for obj.Feld("Name"). The field name goes to the remote
    ''' side as a string, and the value travels as an untyped Object in both directions.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatz302.Feld
        Get
            Static asNames() As String = {"sFeldName"}
            Try
                ' The getter sends one named value, sFeldName, and returns whatever Object the
                ' helper produces.
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", asNames, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter sends the field name first and the new value second, in the order given
            ' by this name array.
            Static asNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", asNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only and untyped. The getter forwards the helper's Object result unchanged.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatz302.ObjektKennung
        Get
            Static asNames() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only and returns a String through the string getter form.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements INachrichtenZusatz302.ObjektEintrag
        Get
            Static asNames() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Uses the same untyped read-only pattern as ObjektKennung.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatz302.ObjektKriterien
        Get
            Static asNames() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is untyped and optional. When omitted, Nothing is sent in its place.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) Implements INachrichtenZusatz302.RecordSetAusgabe
        Static asNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", asNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The session id is sent as a String. This class does not store it or check for an open object
    ''' before the other calls.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatz302.OpenObject
        Static asNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", asNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no values. Nothing is reset on this side after the call, because the proxy holds no
    ''' record state.
    ''' </summary>
    Public Sub CloseObject() Implements INachrichtenZusatz302.CloseObject
        Static asNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are untyped and optional. Omitted ones are forwarded as Nothing, so the
    ''' remote side always receives three named values in the order where, sort, no-read-first.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements INachrichtenZusatz302.OpenRecordSet
        Static asNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", asNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The counterpart of OpenRecordSet. It sends no values.
    ''' </summary>
    Public Sub CloseRecordSet() Implements INachrichtenZusatz302.CloseRecordSet
        Static asNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns an Integer count from the remote side. This class does not compare it with the
    ''' result of ObjektLeseFelder.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatz302.ObjektLeseFelderAnzahl
        Static asNames() As String = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same Integer pattern as ObjektLeseFelderAnzahl, but for the writable fields.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatz302.ObjektSchreibFelderAnzahl
        Static asNames() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' A parameterized property: both accessors take sFelder. The Set block appears before Get,
    ''' which VB allows and which has no effect on behaviour.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatz302.RecordSet
        Set(ByVal value As Object)
            Static asNames() As String = {"sFelder", "value"}
            Try
                ' Sends sFelder first and value second, matching the two-entry name array.
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", asNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            Static asNames() As String = {"sFelder"}
            Try
                ' The getter sends only sFelder, so its name array has one entry.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", asNames, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the helper's Object result for the optional field selection. When sFelder is
    ''' omitted, Nothing is sent.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder = Nothing) Implements INachrichtenZusatz302.Objekt
        Static asNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", asNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Read-only and untyped. Each read makes a fresh helper call, so callers that need the list
    ''' several times should keep the result.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatz302.Liste
        Get
            Static asNames() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Inside this method the parameter Feld hides the Feld default property. It is passed ByRef,
    ''' so the helper can hand back a changed string.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) Implements INachrichtenZusatz302.FeldLesen
        Static asNames() As String = {"Feld", "Where"}
        Try
            ' The ByRef field name comes first and the Where text second, matching the name array.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", asNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' FelderLesen and RecordSetLesen use the same helper form and the same parameter names. They
    ''' differ only in the operation string.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) Implements INachrichtenZusatz302.FelderLesen
        Static asNames() As String = {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", asNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The Felder value is untyped, and the condition is a plain String with no escaping on this
    ''' side.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) Implements INachrichtenZusatz302.RecordSetLesen
        Static asNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", asNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The getter and setter use the Integer helper forms with "get_AbsolutePosition" and
    ''' "put_AbsolutePosition".
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements INachrichtenZusatz302.AbsolutePosition
        Get
            Static asNames() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only and Boolean. Each read makes a new remote call, so a loop testing it calls the
    ''' remote side once per test.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatz302.BOF
        Get
            Static asNames() As String = {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Count and RowCount are separate remote operations. This class does not relate their values
    ''' to each other.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements INachrichtenZusatz302.Count
        Get
            Static asNames() As String = {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Boolean like BOF, and likewise queried freshly on every read.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatz302.EOF
        Get
            Static asNames() As String = {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only. There is no setter, because no "put_LockEdits" operation is used.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements INachrichtenZusatz302.LockEdits
        Get
            Static asNames() As String = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The String getter returns the helper's value unchanged.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements INachrichtenZusatz302.NameEnvironment
        Get
            Static asNames() As String = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same read-only String pattern as NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String Implements INachrichtenZusatz302.NameConnection
        Get
            Static asNames() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same read-only String pattern as NameEnvironment.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements INachrichtenZusatz302.NameRecordSet
        Get
            Static asNames() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Uses the Single helper forms, so the value may be fractional, unlike AbsolutePosition.
    ''' </summary>
    Public Property PercentPosition() As Single Implements INachrichtenZusatz302.PercentPosition
        Get
            Static asNames() As String = {}
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static asNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", asNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A read-only Boolean from the remote side.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements INachrichtenZusatz302.Restartable
        Get
            Static asNames() As String = {}
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A read-only Integer, queried separately from Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements INachrichtenZusatz302.RowCount
        Get
            Static asNames() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returned as an Integer, not a Boolean, so callers receive whatever number the remote side
    ''' sends.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements INachrichtenZusatz302.Updatable
        Get
            Static asNames() As String = {}
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", asNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' A remote function that returns an Integer and takes no values.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements INachrichtenZusatz302.NummerZiehen
        Static asNames() As String = {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete keep no client-side state, so this class does not enforce
    ''' any order among them. Any such rule is applied by the remote side and reaches the caller as
    ''' a COMException.
    ''' </summary>
    Public Sub Edit() Implements INachrichtenZusatz302.Edit
        Static asNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional and untyped. When omitted, Nothing is sent.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer = Nothing) Implements INachrichtenZusatz302.AddNew
        Static asNames() As String = {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", asNames, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no values. It relies entirely on state held on the remote side.
    ''' </summary>
    Public Sub Update() Implements INachrichtenZusatz302.Update
        Static asNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no values. Like the other editing calls, it does not check EOF or BOF first.
    ''' </summary>
    Public Sub Delete() Implements INachrichtenZusatz302.Delete
        Static asNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", asNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer, while KennungLesen stays an untyped Object defaulting to
    ''' Nothing. Both are sent by name in that order.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz302.Move
        Static asNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", asNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape. Each sends the optional
    ''' KennungLesen value and differs only in the operation string.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements INachrichtenZusatz302.MoveFirst
        Static asNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", asNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst.
    ''' </summary>
    Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements INachrichtenZusatz302.MoveLast
        Static asNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", asNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst. Whether it passes EOF is decided remotely and read back through the
    ''' EOF property.
    ''' </summary>
    Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements INachrichtenZusatz302.MoveNext
        Static asNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", asNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as MoveFirst.
    ''' </summary>
    Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements INachrichtenZusatz302.MovePrevious
        Static asNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", asNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends one Integer named nZeilen.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatz302.Requery
        Static asNames() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", asNames, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

#Region "Standart Funktionen und Prozeduren"
    ''' <summary>
    ''' Overridden only to forward to the base property. In VB, a member inherited from the base
    ''' class cannot be listed in this class's Implements clause, so this override exposes it
    ''' through INachrichtenZusatz302.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements INachrichtenZusatz302.StringRef
        Get
            Return MyBase.StringRef()
        End Get
        Set(ByVal value As String)
            MyBase.StringRef() = value
        End Set
    End Property

    ''' <summary>
    ''' Forwards to the base property for the same Implements reason as StringRef. No remote call
    ''' happens here.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements INachrichtenZusatz302.NoDestroy
        Get
            Return MyBase.NoDestroy()
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy() = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Serializable and hidden from COM. Its 22 fields follow the NachrichtenZusatz302Lesen
    ''' parameter order, which RecordLesen and RecordSchreiben rely on.
    ''' </summary>
    <System.Serializable()> <System.Runtime.InteropServices.ComVisible(False)> Structure Record
        Dim nNummer As Integer
        Dim lNachrichtNr As Integer
        Dim sLeistungserbringerIK As String
        Dim sKrankenkassenIK As String
        Dim sAbrechnungsCode As String
        Dim sTarifKennzeichen As String
        Dim sRechnungsArt As String
        Dim sRechnungsNrIntern As String
        Dim sBelegNrIntern As String
        Dim sRechnungsNrExtern As String
        Dim sBelegNrExtern As String
        Dim dAbrechnungsDatum As Date
        Dim lGesamtbetragBrutto As Integer
        Dim lGesamtbetragZuzahlung As Integer
        Dim sVerarbeitungskennzeichen As String
        Dim sWährung As String
        Dim sIKKHG As String
        Dim sIKKKG As String
        Dim lAnzahlUrbelege As Integer
        Dim sGenehmigungskennzeichen As String
        Dim dGenehmigungsdatum As Date
        Dim sEinzelRechnungsNrOrg As String
    End Structure

    ''' <summary>
    ''' Hidden from COM, so only .NET callers see it. It makes one Lesen call and converts the
    ''' returned Objects into typed fields.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Public Function RecordLesen() As Record
        ' VB array bounds are inclusive, so var(21) has 22 slots, one for each Lesen parameter.
        Dim var(21) As Object
        ' Array elements passed to ByRef parameters are passed by reference, so the values come
        ' back into var.
        NachrichtenZusatz302Lesen(var(0), var(1), var(2), var(3), var(4), var(5), var(6), var(7), var(8), var(9), var(10), var(11), var(12), var(13), var(14), var(15), var(16), var(17), var(18), var(19), var(20), var(21))
        Dim t As New Record
        ' Convert.ToInt32 turns Nothing into 0 and parses numeric strings, so "42" becomes 42. A
        ' non-numeric string throws a FormatException here, after the remote call has already
        ' succeeded.
        t.nNummer = Convert.ToInt32(var(0))
        t.lNachrichtNr = Convert.ToInt32(var(1))
        t.sLeistungserbringerIK = Convert.ToString(var(2))
        t.sKrankenkassenIK = Convert.ToString(var(3))
        t.sAbrechnungsCode = Convert.ToString(var(4))
        t.sTarifKennzeichen = Convert.ToString(var(5))
        t.sRechnungsArt = Convert.ToString(var(6))
        t.sRechnungsNrIntern = Convert.ToString(var(7))
        t.sBelegNrIntern = Convert.ToString(var(8))
        t.sRechnungsNrExtern = Convert.ToString(var(9))
        t.sBelegNrExtern = Convert.ToString(var(10))
        ' Convert.ToDateTime turns Nothing into DateTime.MinValue, so an unset date shows up as
        ' that value rather than as an error.
        t.dAbrechnungsDatum = Convert.ToDateTime(var(11))
        t.lGesamtbetragBrutto = Convert.ToInt32(var(12))
        t.lGesamtbetragZuzahlung = Convert.ToInt32(var(13))
        t.sVerarbeitungskennzeichen = Convert.ToString(var(14))
        t.sWährung = Convert.ToString(var(15))
        t.sIKKHG = Convert.ToString(var(16))
        t.sIKKKG = Convert.ToString(var(17))
        ' The same Int32 conversion as var(0). A value outside Integer range throws an
        ' OverflowException.
        t.lAnzahlUrbelege = Convert.ToInt32(var(18))
        t.sGenehmigungskennzeichen = Convert.ToString(var(19))
        t.dGenehmigungsdatum = Convert.ToDateTime(var(20))
        t.sEinzelRechnungsNrOrg = Convert.ToString(var(21))
        Return t
    End Function

    ''' <summary>
    ''' Hidden from COM. It writes all 21 writable fields in one Schreiben call, and r.nNummer is
    ''' not sent.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' lNachrichtNr is boxed into an Object so that the same variable can be passed and then
        ' converted back afterwards.
        Dim var As Object = r.lNachrichtNr
        NachrichtenZusatz302Schreiben(var, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sAbrechnungsCode, r.sTarifKennzeichen, r.sRechnungsArt, r.sRechnungsNrIntern, r.sBelegNrIntern, r.sRechnungsNrExtern, r.sBelegNrExtern, r.dAbrechnungsDatum, r.lGesamtbetragBrutto, r.lGesamtbetragZuzahlung, r.sVerarbeitungskennzeichen, r.sWährung, r.sIKKHG, r.sIKKKG, r.lAnzahlUrbelege, r.sGenehmigungskennzeichen, r.dGenehmigungsdatum, r.sEinzelRechnungsNrOrg)
        ' Schreiben's parameters are ByVal, so the call cannot replace var. The result is
        ' therefore r.lNachrichtNr itself: an input of 17 returns 17.
        RecordSchreiben = Convert.ToInt32(var)
    End Function

End Class
