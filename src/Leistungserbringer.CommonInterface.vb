' Gives a remote-backed service-provider object a typed record view and a COM-facing interface,
' with every call passed on to the class's own members or to a remote-call helper. Requery sends a
' row count through ClntOrbHelper.prc_vl and turns helper failures into COMException values.
' RecordLesen collects 49 values through LeistungserbringerLesen and converts them into a Record.
' RecordSchreiben sends a Record's values back through LeistungserbringerSchreiben. The private
' ILeistungserbringer members are explicit implementations that forward to same-named class
' members. As a result, interface callers and .NET callers reach the same state.
Imports vbBedrock.DateFun
Imports GenCode4Net

Partial Public NotInheritable Class Leistungserbringer
    Inherits IXRORIOObject
    Implements ILeistungserbringer

#Region "Exportierte Member"

    ''' <summary>
    ''' Sends a row count to the remote "Requery" procedure by passing the result of CheckRef(), the
    ''' procedure name, the parameter-name list and the value to the helper. Nothing is returned;
    ''' any effect is whatever that procedure does on the other side.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        ' A Static local is built once and reused on later calls instead of being allocated each
        ' time. Its entries must match, in number and order, the values passed after it to prc_vl.
        ' If you add a Requery argument, add its name here in the same position.
        Static sParameterNamen() As String = {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sParameterNamen, nZeilen)
        Catch ex As PCSVBException
            ' Helper errors reach COM clients as HRESULTs in the Visual Basic error range: the
            ' base &H800A0000 plus the helper's error number. For example, number 13 becomes
            ' &H800A000D. The p_description text becomes the COM error message. Any other
            ' exception type passes through without this translation.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Kept out of COM export, so only .NET callers see this typed wrapper; COM clients use the
    ''' long ByRef LeistungserbringerLesen form instead.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As Record
        ' VB array bounds are inclusive, so o(48) has 49 slots, indexed 0 to 48. There is one slot
        ' for each ByRef parameter of LeistungserbringerLesen, from nNummer to GekuendigtAb.
        Dim o(48) As Object

        ' Array elements passed to ByRef parameters are passed by reference, so
        ' LeistungserbringerLesen writes straight into the slots. Slot order must match its
        ' parameter order exactly, or every later field in the Record below ends up shifted.
        LeistungserbringerLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20), o(21), o(22), o(23), o(24), o(25), o(26), o(27), o(28), o(29), o(30), o(31), o(32), o(33), o(34), o(35), o(36), o(37), o(38), o(39), o(40), o(41), o(42), o(43), o(44), o(45), o(46), o(47), o(48))

        ' Each slot is converted to its Record field type. Convert maps Nothing to defaults: 0 for
        ' Int32, an empty string for String, False for Boolean and DateTime.MinValue for DateTime.
        ' So an unset field reads as a default, not as missing. A value that cannot be converted,
        ' such as the text "abc" for nNummer, throws FormatException. Fields with the v prefix
        ' stay untyped Objects with no conversion.
        Return New Record With {
            .nNummer = Convert.ToInt32(o(0)),
            .sIK = Convert.ToString(o(1)),
            .sName = Convert.ToString(o(2)),
            .sStraße = Convert.ToString(o(3)),
            .sPLZ = Convert.ToString(o(4)),
            .sOrt = Convert.ToString(o(5)),
            .sTelefon = Convert.ToString(o(6)),
            .sHinweis = Convert.ToString(o(7)),
            .vAnsprechpartner = o(8),
            .lKrankenhausNr = Convert.ToInt32(o(9)),
            .vNachrichtenFilter = o(10),
            .sAbrechnungsCode = Convert.ToString(o(11)),
            .sTarifKennzeichen = Convert.ToString(o(12)),
            .sRechnungsArt = Convert.ToString(o(13)),
            .sAbrechnungsCode105 = Convert.ToString(o(14)),
            .sTarifKennzeichen105 = Convert.ToString(o(15)),
            .sRechnungsArt105 = Convert.ToString(o(16)),
            .vZertifikat = o(17),
            .vBindungen = o(18),
            .vVerschlüsselung = o(19),
            .vLEAbrSchlüssel = o(20),
            .dMonatErsteAbrechnung = Convert.ToDateTime(o(21)),
            .bIsVerdichtung302 = Convert.ToBoolean(o(22)),
            .bAbrechnungsCodeÜberschreiben = Convert.ToBoolean(o(23)),
            .bAbrechnungsCodeÜberschreiben105 = Convert.ToBoolean(o(24)),
            .bAbrechnungsCodeÜberschreiben300 = Convert.ToBoolean(o(25)),
            .sUmsatzsteuernummer = Convert.ToString(o(26)),
            .bUmsatzsteuerBefreit = Convert.ToBoolean(o(27)),
            .vSkontoTabelle = o(28),
            .sUmsatzsteuernummer105 = Convert.ToString(o(29)),
            .bUmsatzsteuerBefreit105 = Convert.ToBoolean(o(30)),
            .vSkontoTabelle105 = o(31),
            .sUmsatzsteuernummer300 = Convert.ToString(o(32)),
            .bUmsatzsteuerBefreit300 = Convert.ToBoolean(o(33)),
            .vSkontoTabelle300 = o(34),
            .sBundesland = Convert.ToString(o(35)),
            .sKVBezirk = Convert.ToString(o(36)),
            .sAbrechnungsCode300 = Convert.ToString(o(37)),
            .sTarifKennzeichen300 = Convert.ToString(o(38)),
            .sRechnungsArt300 = Convert.ToString(o(39)),
            .HinweisText = Convert.ToInt32(o(40)),
            .vAnsprechpartner105 = o(41),
            .vAnsprechpartner300 = o(42),
            .vAnsprechpartner295 = o(43),
            .vSoftware = o(44),
            .sVertragsbereich295 = Convert.ToString(o(45)),
            .vBank = o(46),
            .Gekuendigt = Convert.ToBoolean(o(47)),
            .GekuendigtAb = Convert.ToDateTime(o(48))
        }
    End Function

    ''' <summary>
    ''' Kept out of COM export like RecordLesen. It is the write counterpart that takes a whole
    ''' Record instead of 46 separate arguments.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        ' Passes 46 of the Record's 49 values: nNummer, vZertifikat and vBindungen are left out,
        ' so changes to those three are never sent. Because RecordLesen replaced missing values
        ' with empty strings, 0, False or DateTime.MinValue, writing back a freshly read record
        ' sends those defaults instead of Nothing. The argument order must match
        ' LeistungserbringerSchreiben's parameter list.
        LeistungserbringerSchreiben(r.sIK, r.sName, r.sStraße, r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, r.vAnsprechpartner, r.lKrankenhausNr, r.vNachrichtenFilter, r.sAbrechnungsCode, r.sTarifKennzeichen, r.sRechnungsArt, r.sAbrechnungsCode105, r.sTarifKennzeichen105, r.sRechnungsArt105, r.vVerschlüsselung, r.vLEAbrSchlüssel, r.dMonatErsteAbrechnung, r.bIsVerdichtung302, r.bAbrechnungsCodeÜberschreiben, r.bAbrechnungsCodeÜberschreiben105, r.bAbrechnungsCodeÜberschreiben300, r.sUmsatzsteuernummer, r.bUmsatzsteuerBefreit, r.vSkontoTabelle, r.sUmsatzsteuernummer105, r.bUmsatzsteuerBefreit105, r.vSkontoTabelle105, r.sUmsatzsteuernummer300, r.bUmsatzsteuerBefreit300, r.vSkontoTabelle300, r.sBundesland, r.sKVBezirk, r.sAbrechnungsCode300, r.sTarifKennzeichen300, r.sRechnungsArt300, r.HinweisText, r.vAnsprechpartner105, r.vAnsprechpartner300, r.vAnsprechpartner295, r.vSoftware, r.sVertragsbereich295, r.vBank, r.Gekuendigt, r.GekuendigtAb)
    End Sub
#End Region

#Region "Common Interface"
    ''' <summary>
    ''' Explicit interface implementations are Private, so COM and interface clients reach them only
    ''' through ILeistungserbringer. Each one forwards to the class's own member, so both paths
    ''' share one set of behaviour. isStruktur is passed on as given, including Nothing when
    ''' omitted.
    ''' </summary>
    Private Function ILeistungserbringer_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ILeistungserbringer.Export
        Return Export(isStruktur)
    End Function

    ''' <summary>
    ''' Forwards both arguments unchanged. vDummy is passed along even when omitted, so the class's
    ''' Import receives Nothing for it.
    ''' </summary>
    Private Sub ILeistungserbringer_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements ILeistungserbringer.Import
        Import(vVorgabe, vDummy)
    End Sub

    ''' <summary>
    ''' This and the next two members return the read, write and identification field lists from the
    ''' class members unchanged.
    ''' </summary>
    Private Function ILeistungserbringer_ObjektLeseFelder() As Object Implements ILeistungserbringer.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function ILeistungserbringer_ObjektSchreibFelder() As Object Implements ILeistungserbringer.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function ILeistungserbringer_ObjektIdentifikationsFelder() As Object Implements ILeistungserbringer.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' Every parameter is Optional and ByRef, so a COM caller can ask for only some of the 49
    ''' values. The forwarded call below writes into the caller's own variables. Parameter order
    ''' matches the slot order RecordLesen relies on.
    ''' </summary>
    Private Sub ILeistungserbringer_LeistungserbringerLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sIK As Object = Nothing, Optional ByRef sName As Object = Nothing,
                                                          Optional ByRef sStraße As Object = Nothing, Optional ByRef sPLZ As Object = Nothing, Optional ByRef sOrt As Object = Nothing,
                                                          Optional ByRef sTelefon As Object = Nothing, Optional ByRef sHinweis As Object = Nothing, Optional ByRef vAnsprechpartner As Object = Nothing,
                                                          Optional ByRef lKrankenhausNr As Object = Nothing, Optional ByRef vNachrichtenFilter As Object = Nothing,
                                                          Optional ByRef sAbrechnungsCode As Object = Nothing, Optional ByRef sTarifKennzeichen As Object = Nothing, Optional ByRef sRechnungsArt As Object = Nothing,
                                                          Optional ByRef sAbrechnungsCode105 As Object = Nothing, Optional ByRef sTarifKennzeichen105 As Object = Nothing, Optional ByRef sRechnungsArt105 As Object = Nothing,
                                                          Optional ByRef vZertifikat As Object = Nothing, Optional ByRef vBindungen As Object = Nothing,
                                                          Optional ByRef vVerschlüsselung As Object = Nothing, Optional ByRef vLEAbrSchlüssel As Object = Nothing,
                                                          Optional ByRef dMonatErsteAbrechnung As Object = Nothing, Optional ByRef bIsVerdichtung302 As Object = Nothing,
                                                          Optional ByRef bAbrechnungsCodeÜberschreiben As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben105 As Object = Nothing, Optional ByRef bAbrechnungsCodeÜberschreiben300 As Object = Nothing,
                                                          Optional ByRef sUmsatzsteuernummer As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit As Object = Nothing, Optional ByRef vSkontoTabelle As Object = Nothing,
                                                          Optional ByRef sUmsatzsteuernummer105 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit105 As Object = Nothing, Optional ByRef vSkontoTabelle105 As Object = Nothing,
                                                          Optional ByRef sUmsatzsteuernummer300 As Object = Nothing, Optional ByRef bUmsatzsteuerBefreit300 As Object = Nothing, Optional ByRef vSkontoTabelle300 As Object = Nothing,
                                                          Optional ByRef sBundesland As Object = Nothing, Optional ByRef sKVBezirk As Object = Nothing,
                                                          Optional ByRef sAbrechnungsCode300 As Object = Nothing, Optional ByRef sTarifKennzeichen300 As Object = Nothing, Optional ByRef sRechnungsArt300 As Object = Nothing,
                                                          Optional ByRef HinweisText As Object = Nothing,
                                                          Optional ByRef vAnsprechpartner105 As Object = Nothing, Optional ByRef vAnsprechpartner300 As Object = Nothing, Optional ByRef vAnsprechpartner295 As Object = Nothing,
                                                          Optional ByRef vSoftware As Object = Nothing, Optional ByRef sVertragsbereich295 As Object = Nothing, Optional ByRef vBank As Object = Nothing,
                                                          Optional ByRef Gekuendigt As Object = Nothing, Optional ByRef GekuendigtAb As Object = Nothing) Implements ILeistungserbringer.LeistungserbringerLesen
        ' Forwards each ByRef parameter by reference, so values set by the class's
        ' LeistungserbringerLesen land directly in the interface caller's variables.
        LeistungserbringerLesen(nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, vAnsprechpartner, lKrankenhausNr, vNachrichtenFilter,
                                sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sAbrechnungsCode105, sTarifKennzeichen105, sRechnungsArt105,
                                vZertifikat, vBindungen, vVerschlüsselung, vLEAbrSchlüssel, dMonatErsteAbrechnung, bIsVerdichtung302,
                                bAbrechnungsCodeÜberschreiben, bAbrechnungsCodeÜberschreiben105, bAbrechnungsCodeÜberschreiben300,
                                sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle,
                                sUmsatzsteuernummer105, bUmsatzsteuerBefreit105, vSkontoTabelle105,
                                sUmsatzsteuernummer300, bUmsatzsteuerBefreit300, vSkontoTabelle300,
                                sBundesland, sKVBezirk, sAbrechnungsCode300, sTarifKennzeichen300, sRechnungsArt300,
                                HinweisText, vAnsprechpartner105, vAnsprechpartner300, vAnsprechpartner295, vSoftware,
                                sVertragsbereich295, vBank, Gekuendigt, GekuendigtAb)
    End Sub

    ''' <summary>
    ''' Returns the four audit values (time and user of creation and of the last change) through
    ''' ByRef arguments. Any argument may be omitted.
    ''' </summary>
    Private Sub ILeistungserbringer_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                                             Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements ILeistungserbringer.ModifikationsNachweisLesen
        ' Forwards all four arguments by reference, so the caller receives whatever the class
        ' method assigns.
        ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' The write form takes ByVal Optional Objects, and any argument the caller leaves out arrives
    ''' as Nothing. Like RecordSchreiben, it has no nNummer, vZertifikat or vBindungen parameter, so
    ''' this call cannot change them.
    ''' </summary>
    Private Sub ILeistungserbringer_LeistungserbringerSchreiben(Optional ByVal sIK As Object = Nothing, Optional ByVal sName As Object = Nothing, Optional ByVal sStraße As Object = Nothing,
                                                              Optional ByVal sPLZ As Object = Nothing, Optional ByVal sOrt As Object = Nothing, Optional ByVal sTelefon As Object = Nothing,
                                                              Optional ByVal sHinweis As Object = Nothing, Optional ByVal vAnsprechpartner As Object = Nothing,
                                                              Optional ByVal lKrankenhausNr As Object = Nothing, Optional ByVal vNachrichtenFilter As Object = Nothing,
                                                              Optional ByVal sAbrechnungsCode As Object = Nothing, Optional ByVal sTarifKennzeichen As Object = Nothing, Optional ByVal sRechnungsArt As Object = Nothing,
                                                              Optional ByVal sAbrechnungsCode105 As Object = Nothing, Optional ByVal sTarifKennzeichen105 As Object = Nothing, Optional ByVal sRechnungsArt105 As Object = Nothing,
                                                              Optional ByVal vVerschlüsselung As Object = Nothing, Optional ByVal vLEAbrSchlüssel As Object = Nothing,
                                                              Optional ByVal dMonatErsteAbrechnung As Object = Nothing, Optional ByVal bIsVerdichtung302 As Object = Nothing,
                                                              Optional ByVal bAbrechnungsCodeÜberschreiben As Object = Nothing, Optional ByVal bAbrechnungsCodeÜberschreiben105 As Object = Nothing, Optional ByVal bAbrechnungsCodeÜberschreiben300 As Object = Nothing,
                                                              Optional ByVal sUmsatzsteuernummer As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit As Object = Nothing, Optional ByVal vSkontoTabelle As Object = Nothing,
                                                              Optional ByVal sUmsatzsteuernummer105 As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit105 As Object = Nothing, Optional ByVal vSkontoTabelle105 As Object = Nothing,
                                                              Optional ByVal sUmsatzsteuernummer300 As Object = Nothing, Optional ByVal bUmsatzsteuerBefreit300 As Object = Nothing, Optional ByVal vSkontoTabelle300 As Object = Nothing,
                                                              Optional ByVal sBundesland As Object = Nothing, Optional ByVal sKVBezirk As Object = Nothing,
                                                              Optional ByVal sAbrechnungsCode300 As Object = Nothing, Optional ByVal sTarifKennzeichen300 As Object = Nothing, Optional ByVal sRechnungsArt300 As Object = Nothing,
                                                              Optional ByVal HinweisText As Object = Nothing,
                                                              Optional ByVal vAnsprechpartner105 As Object = Nothing, Optional ByVal vAnsprechpartner300 As Object = Nothing, Optional ByVal vAnsprechpartner295 As Object = Nothing,
                                                              Optional ByVal vSoftware As Object = Nothing, Optional ByVal sVertragsbereich295 As Object = Nothing, Optional ByVal vBank As Object = Nothing,
                                                              Optional ByVal Gekuendigt As Object = Nothing, Optional ByVal GekuendigtAb As Object = Nothing) Implements ILeistungserbringer.LeistungserbringerSchreiben
        ' The argument order must match the class's LeistungserbringerSchreiben exactly. Every
        ' value is Object, so the compiler cannot catch two swapped neighbours.
        LeistungserbringerSchreiben(sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, vAnsprechpartner, lKrankenhausNr, vNachrichtenFilter,
                                    sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sAbrechnungsCode105, sTarifKennzeichen105, sRechnungsArt105,
                                    vVerschlüsselung, vLEAbrSchlüssel, dMonatErsteAbrechnung, bIsVerdichtung302,
                                    bAbrechnungsCodeÜberschreiben, bAbrechnungsCodeÜberschreiben105, bAbrechnungsCodeÜberschreiben300,
                                    sUmsatzsteuernummer, bUmsatzsteuerBefreit, vSkontoTabelle,
                                    sUmsatzsteuernummer105, bUmsatzsteuerBefreit105, vSkontoTabelle105,
                                    sUmsatzsteuernummer300, bUmsatzsteuerBefreit300, vSkontoTabelle300,
                                    sBundesland, sKVBezirk, sAbrechnungsCode300, sTarifKennzeichen300, sRechnungsArt300,
                                    HinweisText, vAnsprechpartner105, vAnsprechpartner300, vAnsprechpartner295, vSoftware,
                                    sVertragsbereich295, vBank, Gekuendigt, GekuendigtAb)
    End Sub
#End Region


    ''' <summary>
    ''' Reads and writes go straight to the base class; the interface reaches it through the forwarder
    ''' in Leistungserbringer.InterfaceMembers.vb.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same as StringRef: the base class keeps the behaviour.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' The record number and the four audit properties below have only getters on the interface, so
    ''' interface clients can read them but not assign them.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_Nummer() As Integer Implements ILeistungserbringer.Nummer
        Get
            Return Nummer
        End Get
    End Property

    ''' <summary>
    ''' This and the next three getters return the audit strings that ModifikationsNachweisLesen
    ''' also provides, through the class's own properties.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_ZeitHinzugefügt() As String Implements ILeistungserbringer.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_BenutzerHinzugefügt() As String Implements ILeistungserbringer.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_ZeitModifiziert() As String Implements ILeistungserbringer.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_BenutzerModifiziert() As String Implements ILeistungserbringer.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property

    ''' <summary>
    ''' From here on, read/write interface properties pass both get and set to the same-named class
    ''' property. Whatever checks or side effects happen on assignment are those of the class
    ''' property, not of this layer.
    ''' </summary>
    Private Property ILeistungserbringer_IK() As String Implements ILeistungserbringer.IK
        Get
            Return IK
        End Get
        Set(ByVal value As String)
            IK = value
        End Set
    End Property

    Private Property ILeistungserbringer_Name() As String Implements ILeistungserbringer.Name
        Get
            Return Name
        End Get
        Set(ByVal value As String)
            Name = value
        End Set
    End Property

    Private Property ILeistungserbringer_Straße() As String Implements ILeistungserbringer.Straße
        Get
            Return Straße
        End Get
        Set(ByVal value As String)
            Straße = value
        End Set
    End Property

    Private Property ILeistungserbringer_PLZ() As String Implements ILeistungserbringer.PLZ
        Get
            Return PLZ
        End Get
        Set(ByVal value As String)
            PLZ = value
        End Set
    End Property

    Private Property ILeistungserbringer_Ort() As String Implements ILeistungserbringer.Ort
        Get
            Return Ort
        End Get
        Set(ByVal value As String)
            Ort = value
        End Set
    End Property

    Private Property ILeistungserbringer_Telefon() As String Implements ILeistungserbringer.Telefon
        Get
            Return Telefon
        End Get
        Set(ByVal value As String)
            Telefon = value
        End Set
    End Property

    Private Property ILeistungserbringer_Hinweis() As String Implements ILeistungserbringer.Hinweis
        Get
            Return Hinweis
        End Get
        Set(ByVal value As String)
            Hinweis = value
        End Set
    End Property

    ''' <summary>
    ''' The Me qualifier makes no difference here: it resolves to the class's public AnsprechPartner
    ''' property, just as the unqualified names in the neighbouring forwarders do.
    ''' </summary>
    Private Property ILeistungserbringer_AnsprechPartner() As String Implements ILeistungserbringer.AnsprechPartner
        Get
            Return Me.AnsprechPartner
        End Get
        Set(ByVal value As String)
            Me.AnsprechPartner = value
        End Set
    End Property

    ''' <summary>
    ''' This and the next three contact properties are separate strings on the interface. Record has
    ''' no field for them, so RecordLesen and RecordSchreiben do not carry them.
    ''' </summary>
    Private Property ILeistungserbringer_AnsprechpartnerDirektruf() As String Implements ILeistungserbringer.AnsprechpartnerDirektruf
        Get
            Return AnsprechpartnerDirektruf
        End Get
        Set(ByVal value As String)
            AnsprechpartnerDirektruf = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerTelefon() As String Implements ILeistungserbringer.AnsprechpartnerTelefon
        Get
            Return AnsprechpartnerTelefon
        End Get
        Set(ByVal value As String)
            AnsprechpartnerTelefon = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerFax() As String Implements ILeistungserbringer.AnsprechpartnerFax
        Get
            Return AnsprechpartnerFax
        End Get
        Set(ByVal value As String)
            AnsprechpartnerFax = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerVertreter() As String Implements ILeistungserbringer.AnsprechpartnerVertreter
        Get
            Return AnsprechpartnerVertreter
        End Get
        Set(ByVal value As String)
            AnsprechpartnerVertreter = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as Integer here, whereas RecordLesen gets the matching value as Object and converts it
    ''' with Convert.ToInt32.
    ''' </summary>
    Private Property ILeistungserbringer_KrankenhausNr() As Integer Implements ILeistungserbringer.KrankenhausNr
        Get
            Return KrankenhausNr
        End Get
        Set(ByVal value As Integer)
            KrankenhausNr = value
        End Set
    End Property

    ''' <summary>
    ''' An untyped Object that is passed through both ways without conversion, just as RecordLesen
    ''' keeps vNachrichtenFilter unconverted.
    ''' </summary>
    Private Property ILeistungserbringer_NachrichtenFilter() As Object Implements ILeistungserbringer.NachrichtenFilter
        Get
            Return NachrichtenFilter
        End Get
        Set(ByVal value As Object)
            NachrichtenFilter = value
        End Set
    End Property

    ''' <summary>
    ''' This property and the next three forward the billing-code, tariff-indicator and invoice-type
    ''' strings, plus the 105 variant of the billing code. The 105 and 300 suffixes used elsewhere
    ''' in this class name parallel sets of the same fields.
    ''' </summary>
    Private Property ILeistungserbringer_AbrechnungsCode() As String Implements ILeistungserbringer.AbrechnungsCode
        Get
            Return AbrechnungsCode
        End Get
        Set(ByVal value As String)
            AbrechnungsCode = value
        End Set
    End Property

    ''' <summary>
    ''' VB names are not case-sensitive, so Tarifkennzeichen here binds to the same class property
    ''' as any differently cased spelling.
    ''' </summary>
    Private Property ILeistungserbringer_Tarifkennzeichen() As String Implements ILeistungserbringer.Tarifkennzeichen
        Get
            Return Tarifkennzeichen
        End Get
        Set(ByVal value As String)
            Tarifkennzeichen = value
        End Set
    End Property

    Private Property ILeistungserbringer_Rechnungsart() As String Implements ILeistungserbringer.Rechnungsart
        Get
            Return Rechnungsart
        End Get
        Set(ByVal value As String)
            Rechnungsart = value
        End Set
    End Property

    Private Property ILeistungserbringer_AbrechnungsCode105() As String Implements ILeistungserbringer.AbrechnungsCode105
        Get
            Return AbrechnungsCode105
        End Get
        Set(ByVal value As String)
            AbrechnungsCode105 = value
        End Set
    End Property

End Class
