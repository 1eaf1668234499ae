''' <summary>
''' Client stub for one NachrichtenTypVariante object on the server. Nothing is cached in this
''' class: every member makes its own helper call by remote name, so each property read is a
''' separate call.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)>
<System.Runtime.InteropServices.Guid("98E287F8-1A96-5C3F-A8CD-42C700A0DBFE")>
<System.Runtime.InteropServices.ProgId("PriteRia.NachrichtenTypVariante")>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
<System.Runtime.InteropServices.ComDefaultInterface(GetType(INachrichtenTypVariante))>
Public NotInheritable Class NachrichtenTypVariante
    Inherits PCSObject
    Implements INachrichtenTypVariante

    ''' <summary>
    ''' The argument is forwarded as given. A .NET caller that omits it sends Nothing.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object Implements INachrichtenTypVariante.Export

        ' The helper receives this string through sRefMeth, not the parameter's own name. Renaming
        ' isStruktur in the signature therefore leaves what is passed unchanged unless this
        ' constant is edited too.
        Const keyISSTRUKTUR As String = "isStruktur"

        ' This is a Static local in an instance member, so the name array is built once per object
        ' and reused on every later call. The names are listed in the same order as the arguments
        ' passed to the helper. Keep both lists in step whenever a parameter is added, removed or
        ' moved.
        Static sRefMeth() As String =
                    {keyISSTRUKTUR _
                    }

        ' Only the helper call sits inside Try. CheckRef is evaluated there as an argument, so a
        ' PCSVBException raised while evaluating it is converted by the Catch below as well.
        Try
            ' CheckRef is evaluated again on every call and is not stored in a field here. The
            ' helper's return value is handed straight back as Object, so the caller gets whatever
            ' type the helper returned.
            Return ClntOrbHelper.fnv_vv(CheckRef, "Export", sRefMeth, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated here; any other exception passes through
            ' unchanged. -2146828288 is 0x800A0000, the HRESULT base used for VB error numbers.
            ' Server error 5 therefore becomes 0x800A0005 (-2146828283), and the description is
            ' carried as the COM error text. Every member below uses the same mapping.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' The remote name is "_Import" with a leading underscore, not the .NET member name. Keep that
    ''' string as it is if the method is renamed.
    ''' </summary>
    Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements INachrichtenTypVariante.Import

        ' Both names go into sRefMeth in this order. vDummy is listed even when the caller omits
        ' it, so the helper always receives two names and two values, the second being Nothing in
        ' that case.
        Const keyVVORGABE As String = "vVorgabe"
        Const keyVDUMMY As String = "vDummy"

        Static sRefMeth() As String =
                    {keyVVORGABE _
                    , keyVDUMMY _
                    }
        Try
            ' The compiler checks the Implements clause against the interface, but nothing checks
            ' the "_Import" literal, so a typo in it is not caught at build time.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sRefMeth, vVorgabe, vDummy)
        Catch ex As PCSVBException
            ' Worked example of the mapping: ex.number 91 gives -2146828288 + 91 = -2146828197,
            ' which is 0x800A005B. The constructor used here takes no inner exception, so only the
            ' description and number of the original PCSVBException survive.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Sub
    ''' <summary>
    ''' The server's result is handed back as an Object with no conversion. The same applies to
    ''' ObjektSchreibFelder and ObjektIdentifikationsFelder.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements INachrichtenTypVariante.ObjektLeseFelder

        ' Calls without arguments still pass an empty name array, so every helper call gets the
        ' same three leading arguments.
        Static sRefMeth() As String = {}

        Try
            ' Same empty-array, no-argument shape as ObjektSchreibFelder and
            ' ObjektIdentifikationsFelder. Only the remote name string differs between the three.
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Function
    ''' <summary>
    ''' ObjektSchreibFelderAnzahl further down asks for a count through its own, separate call.
    ''' Nothing here ties that count to the list returned by this method.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements INachrichtenTypVariante.ObjektSchreibFelder

        ' Each member has its own Static array even when, as here, every empty one looks alike.
        ' They are separate variables and are never shared between members.
        Static sRefMeth() As String = {}

        Try
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Function
    ''' <summary>
    ''' The result is returned as Object, like the other two field lists, so callers must inspect or
    ''' cast it themselves. No type is enforced in this class.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements INachrichtenTypVariante.ObjektIdentifikationsFelder

        Static sRefMeth() As String = {}

        Try
            Return ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Function
    ''' <summary>
    ''' Its parameters are ByRef Object, so any value the helper writes into them reaches the
    ''' caller's variables. An omitted argument is just a Nothing placeholder.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,
                                          Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                          Optional ByRef sZeitModifiziert As Object = Nothing,
                                          Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements INachrichtenTypVariante.ModifikationsNachweisLesen

        ' These argument names keep the ü. Only the remote property names such as
        ' get_ZeitHinzugefuegt use the "ue" spelling, and the remote method name here has no
        ' umlaut at all.
        Const keySZEITHINZUGEFÜGT As String = "sZeitHinzugefügt"
        Const keySBENUTZERHINZUGEFÜGT As String = "sBenutzerHinzugefügt"
        Const keySZEITMODIFIZIERT As String = "sZeitModifiziert"
        Const keySBENUTZERMODIFIZIERT As String = "sBenutzerModifiziert"

        ' Zeit comes before Benutzer in both the added and the modified pair, matching the
        ' parameter order. Any reordering must be made in the signature, this array and the call
        ' together.
        Static sRefMeth() As String =
                    {keySZEITHINZUGEFÜGT _
                    , keySBENUTZERHINZUGEFÜGT _
                    , keySZEITMODIFIZIERT _
                    , keySBENUTZERMODIFIZIERT _
                    }

        Try
            ' All four arguments are passed whether or not the caller supplied them. For an
            ' omitted Optional ByRef argument the compiler passes a temporary slot, so anything
            ' written into it is discarded after the call.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", sRefMeth, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Reads all sixteen fields of the current record in one helper call instead of sixteen
    ''' property reads. The parameter order, from nNummer through lFortschreibung, is positional:
    ''' RecordLesen relies on it through aVal(0) to aVal(15).
    ''' </summary>
    Public Sub NachrichtenTypVarianteLesen(Optional ByRef nNummer As Object = Nothing,
                                           Optional ByRef sKennung As Object = Nothing,
                                           Optional ByRef nNachrichtenTyp As Object = Nothing,
                                           Optional ByRef nGesetzesVorlage As Object = Nothing,
                                           Optional ByRef nVarianteNr As Object = Nothing,
                                           Optional ByRef sNameAnzeige As Object = Nothing,
                                           Optional ByRef sFristÜbermittlung As Object = Nothing,
                                           Optional ByRef nDatumSegmentFeldTyp As Object = Nothing,
                                           Optional ByRef nUhrzeitSegmentFeldTyp As Object = Nothing,
                                           Optional ByRef sVersion As Object = Nothing,
                                           Optional ByRef sFreigabeNr As Object = Nothing,
                                           Optional ByRef sVerwaltendeOrganisation As Object = Nothing,
                                           Optional ByRef sAnwendungsCode As Object = Nothing,
                                           Optional ByRef lSegmentGruppenTyp As Object = Nothing,
                                           Optional ByRef sVorgabewertVariante As Object = Nothing,
                                           Optional ByRef lFortschreibung As Object = Nothing) Implements INachrichtenTypVariante.NachrichtenTypVarianteLesen

        ' Every parameter is Object, whatever its name prefix. The typed view comes only from
        ' RecordLesen, which, for example, leaves sVorgabewertVariante unconverted even though its
        ' name starts with s.
        Const keyNNUMMER As String = "nNummer"
        Const keySKENNUNG As String = "sKennung"
        Const keyNNACHRICHTENTYP As String = "nNachrichtenTyp"
        Const keyNGESETZESVORLAGE As String = "nGesetzesVorlage"
        Const keyNVARIANTENR As String = "nVarianteNr"
        Const keySNAMEANZEIGE As String = "sNameAnzeige"
        Const keySFRISTÜBERMITTLUNG As String = "sFristÜbermittlung"
        Const keyNDATUMSEGMENTFELDTYP As String = "nDatumSegmentFeldTyp"
        Const keyNUHRZEITSEGMENTFELDTYP As String = "nUhrzeitSegmentFeldTyp"
        Const keySVERSION As String = "sVersion"
        Const keySFREIGABENR As String = "sFreigabeNr"
        Const keySVERWALTENDEORGANISATION As String = "sVerwaltendeOrganisation"
        Const keySANWENDUNGSCODE As String = "sAnwendungsCode"
        Const keyLSEGMENTGRUPPENTYP As String = "lSegmentGruppenTyp"
        Const keySVORGABEWERTVARIANTE As String = "sVorgabewertVariante"
        ' lFortschreibung is the last entry and maps to aVal(15) in RecordLesen. Adding a
        ' seventeenth parameter means enlarging aVal, the Record structure and RecordLesen's
        ' assignments as well.
        Const keyLFORTSCHREIBUNG As String = "lFortschreibung"

        ' These sixteen names must stay in parameter order. Each position lines up one to one with
        ' the argument list of the call below.
        Static sRefMeth() As String =
                    {keyNNUMMER _
                    , keySKENNUNG _
                    , keyNNACHRICHTENTYP _
                    , keyNGESETZESVORLAGE _
                    , keyNVARIANTENR _
                    , keySNAMEANZEIGE _
                    , keySFRISTÜBERMITTLUNG _
                    , keyNDATUMSEGMENTFELDTYP _
                    , keyNUHRZEITSEGMENTFELDTYP _
                    , keySVERSION _
                    , keySFREIGABENR _
                    , keySVERWALTENDEORGANISATION _
                    , keySANWENDUNGSCODE _
                    , keyLSEGMENTGRUPPENTYP _
                    , keySVORGABEWERTVARIANTE _
                    , keyLFORTSCHREIBUNG _
                    }

        Try
            ' Sixteen ByRef values follow CheckRef, the remote name and sRefMeth, nineteen
            ' arguments in all. The helper's parameter list must cover that many, so adding a
            ' parameter here also needs a helper with one more slot.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "NachrichtenTypVarianteLesen", sRefMeth, nNummer, sKennung, nNachrichtenTyp, nGesetzesVorlage, nVarianteNr, sNameAnzeige, sFristÜbermittlung, nDatumSegmentFeldTyp, nUhrzeitSegmentFeldTyp, sVersion, sFreigabeNr, sVerwaltendeOrganisation, sAnwendungsCode, lSegmentGruppenTyp, sVorgabewertVariante, lFortschreibung)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Sub

    ''' <summary>
    ''' Writes fifteen fields. nNummer has no slot here and no put_Nummer exists, so the number
    ''' cannot be changed through these write members.
    ''' </summary>
    Public Sub NachrichtenTypVarianteSchreiben(Optional sKennung As Object = Nothing,
                                               Optional nNachrichtenTyp As Object = Nothing,
                                               Optional nGesetzesVorlage As Object = Nothing,
                                               Optional nVarianteNr As Object = Nothing,
                                               Optional sNameAnzeige As Object = Nothing,
                                               Optional sFristÜbermittlung As Object = Nothing,
                                               Optional nDatumSegmentFeldTyp As Object = Nothing,
                                               Optional nUhrzeitSegmentFeldTyp As Object = Nothing,
                                               Optional sVersion As Object = Nothing,
                                               Optional sFreigabeNr As Object = Nothing,
                                               Optional sVerwaltendeOrganisation As Object = Nothing,
                                               Optional sAnwendungsCode As Object = Nothing,
                                               Optional lSegmentGruppenTyp As Object = Nothing,
                                               Optional sVorgabewertVariante As Object = Nothing,
                                               Optional lFortschreibung As Object = Nothing) Implements INachrichtenTypVariante.NachrichtenTypVarianteSchreiben

        ' There is no keyNNUMMER here, so the list starts at sKennung. Index 0 in this name array
        ' therefore corresponds to index 1 in the Lesen name array, and every later index is
        ' shifted by one.
        Const keySKENNUNG As String = "sKennung"
        Const keyNNACHRICHTENTYP As String = "nNachrichtenTyp"
        Const keyNGESETZESVORLAGE As String = "nGesetzesVorlage"
        Const keyNVARIANTENR As String = "nVarianteNr"
        Const keySNAMEANZEIGE As String = "sNameAnzeige"
        Const keySFRISTÜBERMITTLUNG As String = "sFristÜbermittlung"
        Const keyNDATUMSEGMENTFELDTYP As String = "nDatumSegmentFeldTyp"
        Const keyNUHRZEITSEGMENTFELDTYP As String = "nUhrzeitSegmentFeldTyp"
        Const keySVERSION As String = "sVersion"
        Const keySFREIGABENR As String = "sFreigabeNr"
        Const keySVERWALTENDEORGANISATION As String = "sVerwaltendeOrganisation"
        Const keySANWENDUNGSCODE As String = "sAnwendungsCode"
        Const keyLSEGMENTGRUPPENTYP As String = "lSegmentGruppenTyp"
        Const keySVORGABEWERTVARIANTE As String = "sVorgabewertVariante"
        Const keyLFORTSCHREIBUNG As String = "lFortschreibung"

        ' Fifteen names, in the same order as the parameters and as the arguments in the call
        ' below.
        Static sRefMeth() As String =
                    {keySKENNUNG _
                    , keyNNACHRICHTENTYP _
                    , keyNGESETZESVORLAGE _
                    , keyNVARIANTENR _
                    , keySNAMEANZEIGE _
                    , keySFRISTÜBERMITTLUNG _
                    , keyNDATUMSEGMENTFELDTYP _
                    , keyNUHRZEITSEGMENTFELDTYP _
                    , keySVERSION _
                    , keySFREIGABENR _
                    , keySVERWALTENDEORGANISATION _
                    , keySANWENDUNGSCODE _
                    , keyLSEGMENTGRUPPENTYP _
                    , keySVORGABEWERTVARIANTE _
                    , keyLFORTSCHREIBUNG _
                    }

        Try
            ' Fifteen values follow the three leading arguments, eighteen in all. The parameters
            ' are ByVal Object, so integers arrive boxed, strings arrive as references, and
            ' nothing can be written back to the caller's variables.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "NachrichtenTypVarianteSchreiben", sRefMeth, sKennung, nNachrichtenTyp, nGesetzesVorlage, nVarianteNr, sNameAnzeige, sFristÜbermittlung, nDatumSegmentFeldTyp, nUhrzeitSegmentFeldTyp, sVersion, sFreigabeNr, sVerwaltendeOrganisation, sAnwendungsCode, lSegmentGruppenTyp, sVorgabewertVariante, lFortschreibung)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only. Within this class, AddNew is the only member that sends a value named nNummer.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements INachrichtenTypVariante.Nummer
        Get

            ' Nummer has no Set block, so a .NET assignment to it does not compile. Its only write
            ' path in this class is the nNummer argument of AddNew.
            Static sRefMeth() As String = {}

            Try
                ' The helper's result becomes the Integer property value. Every Integer getter in
                ' this class calls fnl_, and every non-indexed String getter calls fns_.
                Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' This is one of four read-only String properties with no put_ counterpart in this class. Each
    ''' one makes its own call, and the four values are never fetched together here.
    ''' </summary>
    Public ReadOnly Property ZeitHinzugefügt As String Implements INachrichtenTypVariante.ZeitHinzugefügt
        Get

            Static sRefMeth() As String = {}

            Try
                ' Remote names spell ü as "ue" (get_ZeitHinzugefuegt), while the .NET member keeps
                ' the umlaut. The string must match the server, not the member name.
                Return ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property
    Public ReadOnly Property BenutzerHinzugefügt As String Implements INachrichtenTypVariante.BenutzerHinzugefügt
        Get

            Static sRefMeth() As String = {}

            Try
                ' Same "ue" spelling as get_ZeitHinzugefuegt.
                Return ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property
    Public ReadOnly Property ZeitModifiziert As String Implements INachrichtenTypVariante.ZeitModifiziert
        Get

            Static sRefMeth() As String = {}

            Try
                ' This name has no umlaut, so the remote spelling and the .NET spelling agree.
                Return ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property
    Public ReadOnly Property BenutzerModifiziert As String Implements INachrichtenTypVariante.BenutzerModifiziert
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
    End Property
    ''' <summary>
    ''' Each get and each set is its own call. Reading Kennung right after setting it makes two
    ''' calls, and the read returns what the helper reports; the assigned value is not kept on this
    ''' object.
    ''' </summary>
    Public Property Kennung As String Implements INachrichtenTypVariante.Kennung
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_Kennung", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)

            ' A setter sends exactly one named argument, "value". Getters send none.
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                        {keyVALUE _
                       }
            Try
                ' The String setters here call prc_vs, and the Integer setters call prc_vl. If a
                ' property's type changes, switch to the helper that the other members of the new
                ' type use.
                ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Integer is 32-bit in .NET, and RecordLesen converts the bulk value of the same name with
    ''' Convert.ToInt32, so the two paths share the range -2147483648 to 2147483647.
    ''' </summary>
    Public Property NachrichtenTyp As Integer Implements INachrichtenTypVariante.NachrichtenTyp
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_NachrichtenTyp", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As Integer)

            Const keyVALUE = "value"
            Static sRefMeth() As String =
                        {keyVALUE _
                       }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_NachrichtenTyp", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property
    ''' <summary>
    ''' This is the same get/put pair as NachrichtenTyp, with only the remote names differing. No
    ''' range or sign check is made on value before it is sent.
    ''' </summary>
    Public Property GesetzesVorlage As Integer Implements INachrichtenTypVariante.GesetzesVorlage
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_GesetzesVorlage", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Integer)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_GesetzesVorlage", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' VarianteNr is Integer, whereas FreigabeNr further down is String. A name ending in Nr does
    ''' not fix the type here.
    ''' </summary>
    Public Property VarianteNr As Integer Implements INachrichtenTypVariante.VarianteNr
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_VarianteNr", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Integer)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_VarianteNr", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The getter and setter use the matching remote names get_NameAnzeige and put_NameAnzeige.
    ''' Renaming the .NET property changes neither string.
    ''' </summary>
    Public Property NameAnzeige As String Implements INachrichtenTypVariante.NameAnzeige
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameAnzeige", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_NameAnzeige", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property
    ''' <summary>
    ''' The bulk members and the Record field keep the umlaut (sFristÜbermittlung). Only the get_
    ''' and put_ names below use the "ue" spelling.
    ''' </summary>
    Public Property FristÜbermittlung As String Implements INachrichtenTypVariante.FristÜbermittlung
        Get

            Static sRefMeth() As String = {}
            Try
                ' The remote names use "ue" for both get and put (FristUebermittlung). The .NET
                ' property keeps "Ü".
                Return ClntOrbHelper.fns_(CheckRef, "get_FristUebermittlung", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_FristUebermittlung", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The bulk members carry a parameter of the same name. nDatumSegmentFeldTyp is aVal(7) in
    ''' RecordLesen and the seventh Schreiben argument.
    ''' </summary>
    Public Property DatumSegmentFeldTyp As Integer Implements INachrichtenTypVariante.DatumSegmentFeldTyp
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_DatumSegmentFeldTyp", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Integer)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_DatumSegmentFeldTyp", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Likewise, nUhrzeitSegmentFeldTyp is aVal(8) in RecordLesen and the eighth Schreiben
    ''' argument.
    ''' </summary>
    Public Property UhrzeitSegmentFeldTyp As Integer Implements INachrichtenTypVariante.UhrzeitSegmentFeldTyp
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_UhrzeitSegmentFeldTyp", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Integer)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_UhrzeitSegmentFeldTyp", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Version is typed as String, so any ordering a caller applies to it is text ordering unless
    ''' the caller parses it. For example, "10" sorts before "9".
    ''' </summary>
    Public Property Version As String Implements INachrichtenTypVariante.Version
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_Version", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Version", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' FreigabeNr is a String property despite the Nr ending. Text is passed through with no
    ''' trimming or length check.
    ''' </summary>
    Public Property FreigabeNr As String Implements INachrichtenTypVariante.FreigabeNr
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_FreigabeNr", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_FreigabeNr", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' VerwaltendeOrganisation is a plain String pass-through. Nothing is trimmed, checked or
    ''' converted on either the get or the put side in this class.
    ''' </summary>
    Public Property VerwaltendeOrganisation As String Implements INachrichtenTypVariante.VerwaltendeOrganisation
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_VerwaltendeOrganisation", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_VerwaltendeOrganisation", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' AnwendungsCode follows the same String get/put shape, using fns_ to read and prc_vs to
    ''' write.
    ''' </summary>
    Public Property AnwendungsCode As String Implements INachrichtenTypVariante.AnwendungsCode
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_AnwendungsCode", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As String)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AnwendungsCode", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' This property is Integer, and RecordLesen converts lSegmentGruppenTyp with Convert.ToInt32
    ''' just like the other Integer fields.
    ''' </summary>
    Public Property SegmentGruppenTyp As Integer Implements INachrichtenTypVariante.SegmentGruppenTyp
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_SegmentGruppenTyp", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Integer)
            Const keyVALUE = "value"
            Static sRefMeth() As String =
                    {keyVALUE _
                   }
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_SegmentGruppenTyp", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Default indexed property, so a .NET caller can write obj(n). The index is Short: values
    ''' outside -32768..32767 fail in the caller's conversion before any server call is made.
    ''' </summary>
    Default Public Property VorgabewertVariante(ByVal nIndex As Short) As String Implements INachrichtenTypVariante.VorgabewertVariante
        Get

            ' The argument name sent is "nIndex". The getter's array holds only this one name,
            ' while the setter's array below holds two.
            Const keyNINDEX = "nIndex"
            Static sRefMeth() As String =
                        {keyNINDEX _
                       }

            ' The getter sends only the index.
            Try
                ' fns_vi is called only by this getter, and prc_vivs only by the setter below.
                ' Changing the index type would therefore touch both helper calls.
                Return ClntOrbHelper.fns_vi(CheckRef, "get_VorgabewertVariante", sRefMeth, nIndex)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As String)

            Const keyVALUE = "value"
            Const keyNINDEX = "nIndex"
            ' The setter sends the index first and the value second, matching the argument order
            ' of the call below.
            Static sRefMeth() As String =
                        {keyNINDEX _
                        , keyVALUE _
                       }

            Try
                ' Worked example: obj(3) = "x" passes nIndex 3 and value "x", in that order, to
                ' put_VorgabewertVariante.
                ClntOrbHelper.prc_vivs(CheckRef, "put_VorgabewertVariante", sRefMeth, nIndex, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
    End Property
    ''' <summary>
    ''' Field access by name. The value is an Object in both directions, so no type conversion
    ''' happens here. sFeldName is not checked here for Nothing or an empty name.
    ''' </summary>
    Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenTypVariante.Feld
        Get

            ' The field name is sent exactly as given. No case folding or trimming is done here,
            ' so "sKennung" and "SKENNUNG" reach the helper as different strings.
            Const keySFELDNAME = "sFeldName"
            Static sRefMeth() As String =
                        {keySFELDNAME _
                       }

            Try
                ' The result is Object, so a numeric field and a text field both come back
                ' unconverted, and any cast is the caller's job.
                Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sRefMeth, sFeldName)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Object)

            Const keySFELDNAME = "sFeldName"
            Const keyVALUE = "value"
            ' The field name comes first and the value second, in the same order as the call
            ' below.
            Static sRefMeth() As String =
                        {keySFELDNAME _
                        , keyVALUE _
                       }

            Try
                ' value is Object, so an Integer and a String alike are boxed or passed by
                ' reference and sent without conversion.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sRefMeth, sFeldName, value)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Set
    End Property
    ''' <summary>
    ''' ObjektKennung is returned as Object, unlike ObjektEintrag, which this class types as String.
    ''' </summary>
    Public ReadOnly Property ObjektKennung As Object Implements INachrichtenTypVariante.ObjektKennung
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Get
    End Property
    Public ReadOnly Property ObjektEintrag As String Implements INachrichtenTypVariante.ObjektEintrag
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
    End Property
    ''' <summary>
    ''' The shape of this Object result is whatever the helper returns. No array rank, element type
    ''' or Nothing check is applied here.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien As Object Implements INachrichtenTypVariante.ObjektKriterien
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' sFelder is Optional ByVal Object. When it is omitted, Nothing fills its slot while sRefMeth
    ''' still names it, just as in Export.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenTypVariante.RecordSetAusgabe

        Const keySFELDER = "sFelder"
        Static sRefMeth() As String =
                    {keySFELDER _
                   }
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sRefMeth, sFelder)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Function
    ''' <summary>
    ''' The session id is forwarded as given. It is not checked here for Nothing or an empty string.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenTypVariante.OpenObject

        ' Nothing in this class stores the session id. Later calls depend only on CheckRef, not on
        ' any session value kept on this object.
        Const keySSESSIONID = "sSessionId"
        Static sRefMeth() As String =
                    {keySSESSIONID _
                   }

        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sRefMeth, sSessionId)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Sub
    ''' <summary>
    ''' No arguments are sent and no local state is reset. Nothing here marks the instance as
    ''' closed, so later members still make their calls.
    ''' </summary>
    Public Sub CloseObject() Implements INachrichtenTypVariante.CloseObject

        Static sRefMeth() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Sub
    ''' <summary>
    ''' All three arguments are optional. A .NET caller that omits one sends Nothing for it. sWhere
    ''' and sSortedBy are passed through unchanged.
    ''' </summary>
    Public Sub OpenRecordSet(Optional sWhere As Object = Nothing,
                             Optional sSortedBy As Object = Nothing,
                             Optional bNoReadFirst As Object = Nothing) Implements INachrichtenTypVariante.OpenRecordSet

        ' bNoReadFirst is Object, not Boolean, so a .NET True or False and any other value pass
        ' through. No conversion to Boolean happens here.
        Const keySWHERE As String = "sWhere"
        Const keySSORTEDBY As String = "sSortedBy"
        Const keyBNOREADFIRST As String = "bNoReadFirst"
        Static sRefMeth() As String =
                    {keySWHERE _
                    , keySSORTEDBY _
                    , keyBNOREADFIRST _
                   }

        Try
            ' Worked example: OpenRecordSet(, "x") skips the first argument positionally and
            ' passes Nothing, "x", Nothing in the order sWhere, sSortedBy, bNoReadFirst.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sRefMeth, sWhere, sSortedBy, bNoReadFirst)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Sub
    ''' <summary>
    ''' CloseRecordSet is the counterpart in name to OpenRecordSet. Nothing in this class checks
    ''' that a record set was opened before this call is sent.
    ''' </summary>
    Public Sub CloseRecordSet() Implements INachrichtenTypVariante.CloseRecordSet
        Static sRefMeth() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Sub
    ''' <summary>
    ''' This is a separate call from ObjektLeseFelder. Nothing here ties the count to the list
    ''' returned by that member.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenTypVariante.ObjektLeseFelderAnzahl
        Static sRefMeth() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' The same separation applies between this count and ObjektSchreibFelder: two calls, two
    ''' independent results.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenTypVariante.ObjektSchreibFelderAnzahl
        Static sRefMeth() As String = {}

        Try
            Return ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Function
    ''' <summary>
    ''' Parameterized property. The setter receives sFelder plus value and sends them in that order.
    ''' The getter sends only sFelder.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenTypVariante.RecordSet
        Set(value As Object)

            ' The Set block is written before Get. VB ignores the order of the accessor blocks, so
            ' this changes nothing at run time.
            Const keySFELDER = "sFelder"
            Const keyVALUE = "value"
            ' The names follow the argument order of put_RecordSet: sFelder, then value.
            Static sRefMeth() As String =
                    {keySFELDER _
                    , keyVALUE _
                   }
            Try
                ' Both arguments are Object and go through prc_vvvv, the same helper Import uses
                ' for its two Object arguments.
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sRefMeth, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try

        End Set
        Get

            Const keySFELDER = "sFelder"
            Static sRefMeth() As String =
                        {keySFELDER _
                       }
            Try

                ' The getter calls fnv_vv, the same helper used by Export, RecordSetAusgabe and
                ' Objekt, each with one Object argument and an Object result.
                Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sRefMeth, sFelder)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
    End Property
    ''' <summary>
    ''' Objekt has the same shape as RecordSetAusgabe: one optional Object named sFelder and an
    ''' Object result, differing only in the remote name.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenTypVariante.Objekt

        Const keySFELDER = "sFelder"
        Static sRefMeth() As String =
                            {keySFELDER _
                           }
        Try
            Return ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sRefMeth, sFelder)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Function
    ''' <summary>
    ''' Liste is read-only and typed as Object. Each access makes a fresh call, so holding the
    ''' returned value is the only way to avoid repeating it.
    ''' </summary>
    Public ReadOnly Property Liste As Object Implements INachrichtenTypVariante.Liste
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef because the interface declares it so. Implements requires the same ByRef/ByVal
    ''' shape, so changing it breaks both the build and the COM signature.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String,
                                           ByVal Where As String) As Object Implements INachrichtenTypVariante.FeldLesen

        ' The names here are "Feld" and "Where", without the lowercase prefix used by most other
        ' members. The helper receives exactly these strings.
        Const keyFELD = "Feld"
        Const keyWHERE = "Where"
        Static sRefMeth() As String =
                            {keyFELD _
                            , keyWHERE _
                           }

        Try
            ' Feld is ByRef, so if the helper assigns to it, the new text reaches the caller's
            ' variable. Where is ByVal and cannot change at the caller.
            Return ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sRefMeth, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' FelderLesen and RecordSetLesen send the same argument shape (field list, then Where). They
    ''' differ only in the remote name.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object,
                                            ByVal Where As String) As Object Implements INachrichtenTypVariante.FelderLesen

        ' Felder is Object, so it carries whatever form the caller passes. Where is a plain String
        ' and is sent unchanged, Nothing included.
        Const keyFELDER = "Felder"
        Const keyWHERE = "Where"
        Static sRefMeth() As String =
                            {keyFELDER _
                            , keyWHERE _
                           }

        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sRefMeth, Felder, Where)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try

    End Function
    Public Function RecordSetLesen(ByVal Felder As Object,
                                             ByVal Where As String) As Object Implements INachrichtenTypVariante.RecordSetLesen

        Const keyFELDER = "Felder"
        Const keyWHERE = "Where"
        Static sRefMeth() As String =
                            {keyFELDER _
                            , keyWHERE _
                           }

        Try
            Return ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sRefMeth, Felder, Where)

        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try

    End Function
    ''' <summary>
    ''' The setter does not remember the value, so a read that follows an assignment makes its own
    ''' call and returns what the helper reports.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements INachrichtenTypVariante.AbsolutePosition
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Get
        Set(value As Integer)

            Const keyVALUE = "value"
            Static sRefMeth() As String =
                        {keyVALUE _
                       }

            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sRefMeth, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Set
    End Property
    ''' <summary>
    ''' BOF, EOF and the other state properties are read live on each access. A loop that tests EOF
    ''' every pass makes one helper call per test.
    ''' </summary>
    Public ReadOnly Property BOF As Boolean Implements INachrichtenTypVariante.BOF
        Get

            Static sRefMeth() As String = {}

            Try
                ' fnb_ is the helper for every Boolean getter in this class: BOF, EOF, LockEdits
                ' and Restartable.
                Return ClntOrbHelper.fnb_(CheckRef, "get_BOF", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
    End Property
    ''' <summary>
    ''' Count and RowCount are two separate reads, get_Count and get_RowCount. Nothing here relates
    ''' one to the other.
    ''' </summary>
    Public ReadOnly Property Count As Integer Implements INachrichtenTypVariante.Count
        Get

            Static sRefMeth() As String = {}

            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_Count", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Get
    End Property
    ''' <summary>
    ''' Worked example: in "Do Until obj.EOF ... obj.MoveNext ... Loop" over a set where EOF turns
    ''' true after the hundredth MoveNext, the loop makes 201 calls (101 EOF reads plus 100 MoveNext
    ''' calls) before any field reads.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements INachrichtenTypVariante.EOF
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' LockEdits is read-only, with no put_LockEdits in this class.
    ''' </summary>
    Public ReadOnly Property LockEdits As Boolean Implements INachrichtenTypVariante.LockEdits
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are three read-only String properties,
    ''' each fetched with its own call and none with a setter.
    ''' </summary>
    Public ReadOnly Property NameEnvironment As String Implements INachrichtenTypVariante.NameEnvironment
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NameConnection As String Implements INachrichtenTypVariante.NameConnection
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameConnection", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NameRecordSet As String Implements INachrichtenTypVariante.NameRecordSet
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Single on both get and put, so positions are carried with single-precision accuracy.
    ''' </summary>
    Public Property PercentPosition As Single Implements INachrichtenTypVariante.PercentPosition
        Get

            Static sRefMeth() As String = {}

            Try
                ' fnf_ is used only by this getter, and prc_vf only by the setter below.
                Return ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", sRefMeth)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try

        End Get
        Set(value As Single)

            Const keyVALUE = "value"
            Static sRefMeth() As String =
                        {keyVALUE _
                        }

            Try
                ' Worked example: assigning 100 / 3 gives the Single 33.33333, about seven
                ' significant digits, and that is the value sent.
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", sRefMeth, value)

            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

            End Try
        End Set
    End Property
    ''' <summary>
    ''' Restartable is a Boolean read through fnb_, like BOF and EOF, and has no setter here.
    ''' </summary>
    Public ReadOnly Property Restartable As Boolean Implements INachrichtenTypVariante.Restartable
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnb_(CheckRef, "get_Restartable", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' RowCount is Integer, so Convert-free Integer semantics apply and the value is returned as
    ''' the helper produced it.
    ''' </summary>
    Public ReadOnly Property RowCount As Integer Implements INachrichtenTypVariante.RowCount
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns Integer, not Boolean, unlike LockEdits and Restartable. Callers compare it as a
    ''' number.
    ''' </summary>
    Public ReadOnly Property Updatable As Integer Implements INachrichtenTypVariante.Updatable
        Get

            Static sRefMeth() As String = {}
            Try
                Return ClntOrbHelper.fnl_(CheckRef, "get_Updatable", sRefMeth)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The result is not kept on this object. AddNew takes nNummer only from its own argument,
    ''' never from an earlier NummerZiehen call.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements INachrichtenTypVariante.NummerZiehen

        Static sRefMeth() As String = {}
        Try
            Return ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Edit, AddNew, Update and Delete are forwarded unchanged. No edit state is tracked or checked
    ''' in this class.
    ''' </summary>
    Public Sub Edit() Implements INachrichtenTypVariante.Edit
        Static sRefMeth() As String = {}
        Try
            ' Edit is one of the three argument-free edit members, together with Update and
            ' Delete, and only the remote name distinguishes them.
            ClntOrbHelper.prc_(CheckRef, "Edit", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)

        End Try
    End Sub
    ''' <summary>
    ''' nNummer is optional. When a .NET caller omits it, Nothing is sent.
    ''' </summary>
    Public Sub AddNew(Optional nNummer As Object = Nothing) Implements INachrichtenTypVariante.AddNew

        ' nNummer is Object, so 0, Nothing and any Integer reach the helper as distinct values. No
        ' default number is filled in here.
        Const keyNNUMMER As String = "nNummer"
        Static sRefMeth() As String =
                    {keyNNUMMER _
                   }
        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", sRefMeth, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try

    End Sub
    ''' <summary>
    ''' No local record or cache is cleared after Update, because this class holds none. Later reads
    ''' always ask again.
    ''' </summary>
    Public Sub Update() Implements INachrichtenTypVariante.Update

        Static sRefMeth() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' Delete sends no identifier. Which record it applies to is not decided by any argument from
    ''' this class.
    ''' </summary>
    Public Sub Delete() Implements INachrichtenTypVariante.Delete

        Static sRefMeth() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", sRefMeth)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen goes out as Integer. KennungLesen is optional and goes out as Nothing when omitted,
    ''' as in the MoveFirst/Last/Next/Previous members below.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer,
                                Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenTypVariante.Move

        ' nZeilen is a signed Integer, so a negative count such as -1 is passed unchanged. No sign
        ' or range check happens here.
        Const keyNZEILEN = "nZeilen"
        Const keyKENNUNGLESEN = "KennungLesen"
        Static sRefMeth() As String =
                    {keyNZEILEN _
                    , keyKENNUNGLESEN _
                   }
        Try
            ' The Integer goes first and the optional Object second, in the same order as
            ' sRefMeth.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", sRefMeth, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
    ''' KennungLesen sent through prc_vv, the same helper AddNew uses.
    ''' </summary>
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) Implements INachrichtenTypVariante.MoveFirst

        Const keyKENNUNGLESEN = "KennungLesen"
        Static sRefMeth() As String =
                    {keyKENNUNGLESEN _
                   }
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sRefMeth, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) Implements INachrichtenTypVariante.MoveLast

        Const keyKENNUNGLESEN = "KennungLesen"
        Static sRefMeth() As String =
                    {keyKENNUNGLESEN _
                   }
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sRefMeth, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) Implements INachrichtenTypVariante.MoveNext

        Const keyKENNUNGLESEN = "KennungLesen"
        Static sRefMeth() As String =
                    {keyKENNUNGLESEN _
                   }
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sRefMeth, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) Implements INachrichtenTypVariante.MovePrevious
        Const keyKENNUNGLESEN = "KennungLesen"
        Static sRefMeth() As String =
                    {keyKENNUNGLESEN _
                   }
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sRefMeth, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is not optional here, unlike KennungLesen in the Move members, so every Requery call
    ''' must state it. It goes through prc_vl, the helper used by the Integer setters.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenTypVariante.Requery

        Const keyNZEILEN = "nZeilen"
        Static sRefMeth() As String =
                    {keyNZEILEN _
                   }
        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", sRefMeth, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Re-declared only to attach the Implements clause. Get and set go straight to the base class
    ''' without a server call.
    ''' </summary>
    Public Overrides Property StringRef As String Implements INachrichtenTypVariante.StringRef
        Get
            ' A VB class must name the implementing member itself, so without this override no
            ' member would carry Implements INachrichtenTypVariante.StringRef and the class would
            ' not compile.
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property
    ''' <summary>
    ''' Re-declared for the same reason as StringRef. The value lives in the base class.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements INachrichtenTypVariante.NoDestroy
        Get
            ' NoDestroy forwards the value to MyBase.NoDestroy in both directions, with no check
            ' or conversion.
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

#Region "private Property code"

#End Region

#Region "private Methoden"

#End Region

#Region "ctor/dtor"
    ''' <summary>
    ''' Returns a constant and makes no server call.
    ''' </summary>
    Public Overrides Function getId() As String
        ' sTypeId is a Const, so every instance returns the same string.
        Return sTypeId
    End Function

#End Region

#Region " Konstanten"

#Region "   Konst für Klasse: NachrichtenTypVariante"

    ''' <summary>
    ''' Written in repository-id form, "IDL:&lt;module&gt;/&lt;interface&gt;:&lt;version&gt;".
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/NachrichtenTypVariante:1.0"
    ''' <summary>
    ''' ClassName below returns this literal. It matches the .NET class name but is a separate
    ''' string, so renaming the class leaves it unchanged.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenTypVariante"

    ''' <summary>
    ''' This Overrides a base member, so base-class code that reads ClassName gets this value
    ''' through virtual dispatch. Being Protected, it is not exposed to COM callers.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property

#End Region

#End Region

#Region "Struct"
    ''' <summary>
    ''' Snapshot of one record for .NET callers. ComVisible(False) keeps it out of what COM clients
    ''' see. Its field order mirrors the parameters of NachrichtenTypVarianteLesen.
    ''' </summary>
    <Serializable, System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Inside a Structure, Dim declares a Public field, so callers can read and set every field
        ''' directly.
        ''' </summary>
        Dim nNummer As Integer
        ''' <summary>
        ''' A new Record leaves string fields as Nothing and Integer fields as 0. RecordSchreiben
        ''' sends those defaults as they are, so an unset Integer field writes 0 rather than being
        ''' omitted.
        ''' </summary>
        Dim sKennung As String
        Dim nNachrichtenTyp As Integer
        Dim nGesetzesVorlage As Integer
        Dim nVarianteNr As Integer
        Dim sNameAnzeige As String
        Dim sFristÜbermittlung As String
        Dim nDatumSegmentFeldTyp As Integer
        Dim nUhrzeitSegmentFeldTyp As Integer
        Dim sVersion As String
        Dim sFreigabeNr As String
        Dim sVerwaltendeOrganisation As String
        Dim sAnwendungsCode As String
        ''' <summary>
        ''' lSegmentGruppenTyp is Integer like the n-prefixed fields, and RecordLesen fills it from
        ''' aVal(13).
        ''' </summary>
        Dim lSegmentGruppenTyp As Integer
        ''' <summary>
        ''' Declared as Object because RecordLesen stores the server value here without conversion.
        ''' </summary>
        Dim sVorgabewertVariante As Object
        ''' <summary>
        ''' lFortschreibung is the last field and is filled from aVal(15).
        ''' </summary>
        Dim lFortschreibung As Integer
    End Structure
#End Region

#Region "Methoden"

    ''' <summary>
    ''' Builds a typed Record from one NachrichtenTypVarianteLesen call.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As Record
        ' New on a Structure gives the all-default value. All sixteen fields are then overwritten
        ' below, so no default survives a successful call.
        Dim oRecord As New Record
        ' aVal(15) declares sixteen slots, 0 to 15, one for each Lesen parameter in order.
        Dim aVal(15) As Object

        ' Array elements are passed ByRef, so whatever the Lesen call writes back lands in aVal. A
        ' server error reaches the caller here already converted to COMException.
        Me.NachrichtenTypVarianteLesen(aVal(0), aVal(1), aVal(2), aVal(3), aVal(4), aVal(5), aVal(6), aVal(7), aVal(8), aVal(9), aVal(10), aVal(11), aVal(12), aVal(13), aVal(14), aVal(15))

        ' Convert.ToInt32 turns Nothing into 0 and rounds a Double to the nearest even number (2.5
        ' becomes 2). A non-numeric string throws FormatException, and an out-of-range number
        ' throws OverflowException. Neither is wrapped as COMException.
        oRecord.nNummer = Convert.ToInt32(aVal(0))
        ' Convert.ToString turns Nothing into an empty string, so a field left unset cannot be
        ' told apart from an empty one.
        oRecord.sKennung = Convert.ToString(aVal(1))
        ' Worked example: if aVal(2) holds the string "7", Convert.ToInt32 parses it to 7; True
        ' gives 1; DBNull.Value throws InvalidCastException.
        oRecord.nNachrichtenTyp = Convert.ToInt32(aVal(2))
        oRecord.nGesetzesVorlage = Convert.ToInt32(aVal(3))
        oRecord.nVarianteNr = Convert.ToInt32(aVal(4))
        ' Convert.ToString of DBNull.Value also gives an empty string, and a number becomes its
        ' text in the current culture.
        oRecord.sNameAnzeige = Convert.ToString(aVal(5))
        oRecord.sFristÜbermittlung = Convert.ToString(aVal(6))
        oRecord.nDatumSegmentFeldTyp = Convert.ToInt32(aVal(7))
        oRecord.nUhrzeitSegmentFeldTyp = Convert.ToInt32(aVal(8))
        oRecord.sVersion = Convert.ToString(aVal(9))
        oRecord.sFreigabeNr = Convert.ToString(aVal(10))
        oRecord.sVerwaltendeOrganisation = Convert.ToString(aVal(11))
        oRecord.sAnwendungsCode = Convert.ToString(aVal(12))
        ' This field is converted the same way as the other Integer fields, with the same overflow
        ' and format failures.
        oRecord.lSegmentGruppenTyp = Convert.ToInt32(aVal(13))
        ' Stored exactly as returned, with no conversion.
        oRecord.sVorgabewertVariante = aVal(14)
        ' If the Lesen call throws, none of these lines run and no partial Record is returned. If
        ' a conversion throws midway, the Record built so far is discarded with it.
        oRecord.lFortschreibung = Convert.ToInt32(aVal(15))

        ' Record is a value type, so the caller receives a copy. Changing that copy makes no call
        ' until it is passed to RecordSchreiben.
        Return oRecord
    End Function

    ''' <summary>
    ''' Writes a Record back through NachrichtenTypVarianteSchreiben. r.nNummer is ignored because
    ''' that call has no slot for it.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        ' r is a ByVal Structure, so this method works on its own copy and cannot alter the
        ' caller's Record.
        Dim sKennung As Object
        ' Only sKennung goes through a local. The other fields are widened to Object at the call
        ' itself, and r.sVorgabewertVariante is sent exactly as RecordLesen stored it.
        sKennung = r.sKennung
        ' Every argument is positional. Swapping two fields of the same type still compiles but
        ' writes each value to the wrong field, so keep this list in the Schreiben parameter
        ' order.
        Me.NachrichtenTypVarianteSchreiben(sKennung, r.nNachrichtenTyp, r.nGesetzesVorlage, r.nVarianteNr, r.sNameAnzeige, r.sFristÜbermittlung, r.nDatumSegmentFeldTyp, r.nUhrzeitSegmentFeldTyp, r.sVersion, r.sFreigabeNr, r.sVerwaltendeOrganisation, r.sAnwendungsCode, r.lSegmentGruppenTyp, r.sVorgabewertVariante, r.lFortschreibung)

    End Sub

#End Region

End Class
