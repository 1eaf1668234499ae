' Exposes the class through ILeistungserbringer by explicit implementation. Every wrapper here is
' Private and tied to its interface member with Implements, so it can only be reached through an
' ILeistungserbringer reference. Each wrapper forwards unchanged to the class member with the same
' name, except Feld, which goes to the default indexed property. Callers using the interface and
' callers using the class itself therefore reach the same members. No wrapper adds checking,
' conversion or error handling, so exceptions from the class members reach interface callers as
' they are. The nested Record structure collects per-row values in prefixed fields.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Leistungserbringer
    Inherits IXRORIOObject
    Implements ILeistungserbringer

    ''' <summary>
    ''' Because this wrapper is Private and bound only through Implements, it can be renamed freely.
    ''' The class member it reads and writes, however, must keep the name TarifKennzeichen105 and a
    ''' String-compatible type, or this forwarding stops compiling.
    ''' </summary>
    Private Property ILeistungserbringer_TarifKennzeichen105() As String Implements ILeistungserbringer.TarifKennzeichen105
        Get
            Return TarifKennzeichen105
        End Get
        Set(value As String)
            TarifKennzeichen105 = value
        End Set
    End Property

    ''' <summary>
    ''' No trimming, checking or conversion happens here. Any rule that applies to RechnungsArt105
    ''' lives in the class member this forwards to, so changes to validation belong there, not in
    ''' the wrapper.
    ''' </summary>
    Private Property ILeistungserbringer_RechnungsArt105() As String Implements ILeistungserbringer.RechnungsArt105
        Get
            Return RechnungsArt105
        End Get
        Set(value As String)
            RechnungsArt105 = value
        End Set
    End Property

    ''' <summary>
    ''' This wrapper has only a getter, so interface callers cannot assign Zertifikat at all. The
    ''' explicit Me. is only qualification and resolves to the same class member the other wrappers
    ''' reach without it.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_Zertifikat() As Object Implements ILeistungserbringer.Zertifikat
        Get
            Return Me.Zertifikat
        End Get
    End Property

    ''' <summary>
    ''' The 300-suffixed wrappers (AbrechnungsCode300, TarifKennzeichen300, RechnungsArt300, and
    ''' later the Umsatzsteuer, Skonto, Ansprechpartner and Email ones) each forward to their own
    ''' class member. They are kept apart from the unsuffixed and 105 counterparts wherever those
    ''' exist.
    ''' </summary>
    Private Property ILeistungserbringer_AbrechnungsCode300() As String Implements ILeistungserbringer.AbrechnungsCode300
        Get
            Return AbrechnungsCode300
        End Get
        Set(value As String)
            AbrechnungsCode300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_TarifKennzeichen300() As String Implements ILeistungserbringer.TarifKennzeichen300
        Get
            Return TarifKennzeichen300
        End Get
        Set(value As String)
            TarifKennzeichen300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_RechnungsArt300() As String Implements ILeistungserbringer.RechnungsArt300
        Get
            Return RechnungsArt300
        End Get
        Set(value As String)
            RechnungsArt300 = value
        End Set
    End Property

    ''' <summary>
    ''' There are four Software wrappers, suffixed 302, 105, 300 and 295, and each forwards to a
    ''' separate String member. Record below has no per-suffix Software strings, only the single
    ''' Object field vSoftware.
    ''' </summary>
    Private Property ILeistungserbringer_Software302() As String Implements ILeistungserbringer.Software302
        Get
            Return Software302
        End Get
        Set(value As String)
            Software302 = value
        End Set
    End Property

    Private Property ILeistungserbringer_Software105() As String Implements ILeistungserbringer.Software105
        Get
            Return Software105
        End Get
        Set(value As String)
            Software105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_Software300() As String Implements ILeistungserbringer.Software300
        Get
            Return Software300
        End Get
        Set(value As String)
            Software300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_Software295() As String Implements ILeistungserbringer.Software295
        Get
            Return Software295
        End Get
        Set(value As String)
            Software295 = value
        End Set
    End Property

    ''' <summary>
    ''' Vertragsbereich295 is the only Vertragsbereich member on the interface; none exists for the
    ''' other suffixes.
    ''' </summary>
    Private Property ILeistungserbringer_Vertragsbereich295() As String Implements ILeistungserbringer.Vertragsbereich295
        Get
            Return Vertragsbereich295
        End Get
        Set(value As String)
            Vertragsbereich295 = value
        End Set
    End Property

    ''' <summary>
    ''' This wrapper is read-only and typed Object, so interface callers can read Bindungen but
    ''' never assign it. What the object holds depends entirely on the class member.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_Bindungen() As Object Implements ILeistungserbringer.Bindungen
        Get
            Return Bindungen
        End Get
    End Property

    ''' <summary>
    ''' Typed Object, so the interface accepts a value of any type. Any type checking for
    ''' Verschlüsselung is left to the class member this forwards to.
    ''' </summary>
    Private Property ILeistungserbringer_Verschlüsselung() As Object Implements ILeistungserbringer.Verschlüsselung
        Get
            Return Verschlüsselung
        End Get
        Set(value As Object)
            Verschlüsselung = value
        End Set
    End Property

    ''' <summary>
    ''' LEAbrSchlüssel is typed Object like Verschlüsselung and passes through the same way; here it
    ''' can be both read and written.
    ''' </summary>
    Private Property ILeistungserbringer_LEAbrSchlüssel() As Object Implements ILeistungserbringer.LEAbrSchlüssel
        Get
            Return LEAbrSchlüssel
        End Get
        Set(value As Object)
            LEAbrSchlüssel = value
        End Set
    End Property

    ''' <summary>
    ''' As a Date this value can never be Nothing. An interface caller assigning Nothing delivers
    ''' the default Date, which is 1 January 0001 at midnight.
    ''' </summary>
    Private Property ILeistungserbringer_MonatErsteAbrechnung() As Date Implements ILeistungserbringer.MonatErsteAbrechnung
        Get
            Return MonatErsteAbrechnung
        End Get
        Set(value As Date)
            MonatErsteAbrechnung = value
        End Set
    End Property

    ''' <summary>
    ''' IsVerdichtung302 is a plain Boolean passthrough; it defaults to False wherever its backing
    ''' value has never been set.
    ''' </summary>
    Private Property ILeistungserbringer_IsVerdichtung302() As Boolean Implements ILeistungserbringer.IsVerdichtung302
        Get
            Return IsVerdichtung302
        End Get
        Set(value As Boolean)
            IsVerdichtung302 = value
        End Set
    End Property

    ''' <summary>
    ''' Three overwrite flags exist: unsuffixed, 105 and 300. Each forwards to a distinct class
    ''' member, so setting one through the interface does not set the others from here.
    ''' </summary>
    Private Property ILeistungserbringer_AbrechnungsCodeÜberschreiben() As Boolean Implements ILeistungserbringer.AbrechnungsCodeÜberschreiben
        Get
            Return AbrechnungsCodeÜberschreiben
        End Get
        Set(value As Boolean)
            AbrechnungsCodeÜberschreiben = value
        End Set
    End Property

    Private Property ILeistungserbringer_AbrechnungsCodeÜberschreiben105() As Boolean Implements ILeistungserbringer.AbrechnungsCodeÜberschreiben105
        Get
            Return AbrechnungsCodeÜberschreiben105
        End Get
        Set(value As Boolean)
            AbrechnungsCodeÜberschreiben105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AbrechnungsCodeÜberschreiben300() As Boolean Implements ILeistungserbringer.AbrechnungsCodeÜberschreiben300
        Get
            Return AbrechnungsCodeÜberschreiben300
        End Get
        Set(value As Boolean)
            AbrechnungsCodeÜberschreiben300 = value
        End Set
    End Property

    ''' <summary>
    ''' Umsatzsteuernummer, UmsatzsteuerBefreit and SkontoTabelle appear three times: unsuffixed,
    ''' with 105 and with 300. That makes nine wrappers, each bound to its own suffixed member.
    ''' </summary>
    Private Property ILeistungserbringer_Umsatzsteuernummer() As String Implements ILeistungserbringer.Umsatzsteuernummer
        Get
            Return Umsatzsteuernummer
        End Get
        Set(value As String)
            Umsatzsteuernummer = value
        End Set
    End Property

    Private Property ILeistungserbringer_UmsatzsteuerBefreit() As Boolean Implements ILeistungserbringer.UmsatzsteuerBefreit
        Get
            Return UmsatzsteuerBefreit
        End Get
        Set(value As Boolean)
            UmsatzsteuerBefreit = value
        End Set
    End Property

    ''' <summary>
    ''' SkontoTabelle is typed Object, so any structure can pass through; its shape is defined only
    ''' by the class member.
    ''' </summary>
    Private Property ILeistungserbringer_SkontoTabelle() As Object Implements ILeistungserbringer.SkontoTabelle
        Get
            Return SkontoTabelle
        End Get
        Set(value As Object)
            SkontoTabelle = value
        End Set
    End Property

    ''' <summary>
    ''' The 105 tax group mirrors the unsuffixed one above member for member.
    ''' </summary>
    Private Property ILeistungserbringer_Umsatzsteuernummer105() As String Implements ILeistungserbringer.Umsatzsteuernummer105
        Get
            Return Umsatzsteuernummer105
        End Get
        Set(value As String)
            Umsatzsteuernummer105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_UmsatzsteuerBefreit105() As Boolean Implements ILeistungserbringer.UmsatzsteuerBefreit105
        Get
            Return UmsatzsteuerBefreit105
        End Get
        Set(value As Boolean)
            UmsatzsteuerBefreit105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_SkontoTabelle105() As Object Implements ILeistungserbringer.SkontoTabelle105
        Get
            Return SkontoTabelle105
        End Get
        Set(value As Object)
            SkontoTabelle105 = value
        End Set
    End Property

    ''' <summary>
    ''' The 300 tax group mirrors the unsuffixed one above member for member.
    ''' </summary>
    Private Property ILeistungserbringer_Umsatzsteuernummer300() As String Implements ILeistungserbringer.Umsatzsteuernummer300
        Get
            Return Umsatzsteuernummer300
        End Get
        Set(value As String)
            Umsatzsteuernummer300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_UmsatzsteuerBefreit300() As Boolean Implements ILeistungserbringer.UmsatzsteuerBefreit300
        Get
            Return UmsatzsteuerBefreit300
        End Get
        Set(value As Boolean)
            UmsatzsteuerBefreit300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_SkontoTabelle300() As Object Implements ILeistungserbringer.SkontoTabelle300
        Get
            Return SkontoTabelle300
        End Get
        Set(value As Object)
            SkontoTabelle300 = value
        End Set
    End Property

    ''' <summary>
    ''' Bundesland and KVBezirk are plain String passthroughs with no suffixed variants.
    ''' </summary>
    Private Property ILeistungserbringer_Bundesland() As String Implements ILeistungserbringer.Bundesland
        Get
            Return Bundesland
        End Get
        Set(value As String)
            Bundesland = value
        End Set
    End Property

    Private Property ILeistungserbringer_KVBezirk() As String Implements ILeistungserbringer.KVBezirk
        Get
            Return KVBezirk
        End Get
        Set(value As String)
            KVBezirk = value
        End Set
    End Property

    ''' <summary>
    ''' Through the interface HinweisText is typed Object, whereas Record below declares a
    ''' HinweisText field of type Integer.
    ''' </summary>
    Private Property ILeistungserbringer_HinweisText() As Object Implements ILeistungserbringer.HinweisText
        Get
            Return HinweisText
        End Get
        Set(value As Object)
            HinweisText = value
        End Set
    End Property

    ''' <summary>
    ''' For 105, 300 and 295 the interface exposes the contact as separate strings: name, telephone,
    ''' fax and, further down, email. Record instead holds one Object field per suffix, such as
    ''' vAnsprechpartner105.
    ''' </summary>
    Private Property ILeistungserbringer_Ansprechpartner105() As String Implements ILeistungserbringer.Ansprechpartner105
        Get
            Return Ansprechpartner105
        End Get
        Set(value As String)
            Ansprechpartner105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerTelefon105() As String Implements ILeistungserbringer.AnsprechpartnerTelefon105
        Get
            Return AnsprechpartnerTelefon105
        End Get
        Set(value As String)
            AnsprechpartnerTelefon105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerFax105() As String Implements ILeistungserbringer.AnsprechpartnerFax105
        Get
            Return AnsprechpartnerFax105
        End Get
        Set(value As String)
            AnsprechpartnerFax105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_Ansprechpartner300() As String Implements ILeistungserbringer.Ansprechpartner300
        Get
            Return Ansprechpartner300
        End Get
        Set(value As String)
            Ansprechpartner300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerTelefon300() As String Implements ILeistungserbringer.AnsprechpartnerTelefon300
        Get
            Return AnsprechpartnerTelefon300
        End Get
        Set(value As String)
            AnsprechpartnerTelefon300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerFax300() As String Implements ILeistungserbringer.AnsprechpartnerFax300
        Get
            Return AnsprechpartnerFax300
        End Get
        Set(value As String)
            AnsprechpartnerFax300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_Ansprechpartner295() As String Implements ILeistungserbringer.Ansprechpartner295
        Get
            Return Ansprechpartner295
        End Get
        Set(value As String)
            Ansprechpartner295 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerTelefon295() As String Implements ILeistungserbringer.AnsprechpartnerTelefon295
        Get
            Return AnsprechpartnerTelefon295
        End Get
        Set(value As String)
            AnsprechpartnerTelefon295 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerFax295() As String Implements ILeistungserbringer.AnsprechpartnerFax295
        Get
            Return AnsprechpartnerFax295
        End Get
        Set(value As String)
            AnsprechpartnerFax295 = value
        End Set
    End Property

    ''' <summary>
    ''' Bank, Konto, BLZ, IBAN and BIC are five separate String wrappers. Record holds a single
    ''' Object field, vBank, in their place.
    ''' </summary>
    Private Property ILeistungserbringer_Bank() As String Implements ILeistungserbringer.Bank
        Get
            Return Bank
        End Get
        Set(value As String)
            Bank = value
        End Set
    End Property

    Private Property ILeistungserbringer_Konto() As String Implements ILeistungserbringer.Konto
        Get
            Return Konto
        End Get
        Set(value As String)
            Konto = value
        End Set
    End Property

    Private Property ILeistungserbringer_BLZ() As String Implements ILeistungserbringer.BLZ
        Get
            Return BLZ
        End Get
        Set(value As String)
            BLZ = value
        End Set
    End Property

    Private Property ILeistungserbringer_IBAN() As String Implements ILeistungserbringer.IBAN
        Get
            Return IBAN
        End Get
        Set(value As String)
            IBAN = value
        End Set
    End Property

    Private Property ILeistungserbringer_BIC() As String Implements ILeistungserbringer.BIC
        Get
            Return BIC
        End Get
        Set(value As String)
            BIC = value
        End Set
    End Property

    ''' <summary>
    ''' Gekuendigt and GekuendigtAb are forwarded independently; nothing in these wrappers ties the
    ''' date to the flag.
    ''' </summary>
    Private Property ILeistungserbringer_Gekuendigt() As Boolean Implements ILeistungserbringer.Gekuendigt
        Get
            Return Gekuendigt
        End Get
        Set(value As Boolean)
            Gekuendigt = value
        End Set
    End Property

    Private Property ILeistungserbringer_GekuendigtAb() As Date Implements ILeistungserbringer.GekuendigtAb
        Get
            Return GekuendigtAb
        End Get
        Set(value As Date)
            GekuendigtAb = value
        End Set
    End Property

    ''' <summary>
    ''' The unsuffixed AnsprechpartnerEmail has no unsuffixed name, telephone or fax sibling on the
    ''' interface, unlike the 105, 300 and 295 groups.
    ''' </summary>
    Private Property ILeistungserbringer_AnsprechpartnerEmail() As String Implements ILeistungserbringer.AnsprechpartnerEmail
        Get
            Return AnsprechpartnerEmail
        End Get
        Set(value As String)
            AnsprechpartnerEmail = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerEmail105() As String Implements ILeistungserbringer.AnsprechpartnerEmail105
        Get
            Return AnsprechpartnerEmail105
        End Get
        Set(value As String)
            AnsprechpartnerEmail105 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerEmail300() As String Implements ILeistungserbringer.AnsprechpartnerEmail300
        Get
            Return AnsprechpartnerEmail300
        End Get
        Set(value As String)
            AnsprechpartnerEmail300 = value
        End Set
    End Property

    Private Property ILeistungserbringer_AnsprechpartnerEmail295() As String Implements ILeistungserbringer.AnsprechpartnerEmail295
        Get
            Return AnsprechpartnerEmail295
        End Get
        Set(value As String)
            AnsprechpartnerEmail295 = value
        End Set
    End Property

    ''' <summary>
    ''' The interface's Feld maps onto the class's default indexed property, so lookups by field
    ''' name resolve there. That includes whatever happens for an unknown or empty sFeldName.
    ''' </summary>
    Private Property ILeistungserbringer_Item(sFeldName As String) As Object Implements ILeistungserbringer.Feld
        Get
            Return Me(sFeldName)
        End Get
        Set(value As Object)
            Me(sFeldName) = value
        End Set
    End Property

    ''' <summary>
    ''' The three Objekt properties are read-only through the interface; interface callers can only
    ''' read them.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_ObjektKennung() As Object Implements ILeistungserbringer.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_ObjektEintrag() As String Implements ILeistungserbringer.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_ObjektKriterien() As Object Implements ILeistungserbringer.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    ''' <summary>
    ''' An omitted sFelder arrives as Nothing and is forwarded as Nothing. The class member
    ''' therefore cannot tell an omitted argument from an explicit Nothing.
    ''' </summary>
    Private Function ILeistungserbringer_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements ILeistungserbringer.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    ''' <summary>
    ''' The three parameterless key subs carry no state of their own and do not catch errors, so a
    ''' failure inside the class member surfaces directly to the interface caller.
    ''' </summary>
    Private Sub ILeistungserbringer_SchlüsselAbholen() Implements ILeistungserbringer.SchlüsselAbholen
        SchlüsselAbholen()
    End Sub

    Private Sub ILeistungserbringer_SchlüsselBeantragen() Implements ILeistungserbringer.SchlüsselBeantragen
        SchlüsselBeantragen()
    End Sub

    Private Sub ILeistungserbringer_CoCoNetSchlüsselÜbernehmen() Implements ILeistungserbringer.CoCoNetSchlüsselÜbernehmen
        CoCoNetSchlüsselÜbernehmen()
    End Sub

    ''' <summary>
    ''' ByRef here lets the class member replace the array variable itself. The replacement reaches
    ''' the interface caller only if that member also takes the parameter ByRef.
    ''' </summary>
    Private Sub ILeistungserbringer_ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array) Implements ILeistungserbringer.ZertifikatSchlüsselAusDateiEinlesen
        ZertifikatSchlüsselAusDateiEinlesen(vDateiInhalt)
    End Sub

    ''' <summary>
    ''' OpenObject and CloseObject, like OpenRecordSet and CloseRecordSet below, are passed through
    ''' one to one. Any required pairing or order is left to the class members, not enforced here.
    ''' </summary>
    Private Sub ILeistungserbringer_OpenObject(sSessionId As String) Implements ILeistungserbringer.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub ILeistungserbringer_CloseObject() Implements ILeistungserbringer.CloseObject
        CloseObject()
    End Sub

    ''' <summary>
    ''' All three arguments are Object with a default of Nothing and are forwarded in the same
    ''' position. Omitting sSortedBy, for example, yields OpenRecordSet(sWhere, Nothing,
    ''' bNoReadFirst).
    ''' </summary>
    Private Sub ILeistungserbringer_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements ILeistungserbringer.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub ILeistungserbringer_CloseRecordSet() Implements ILeistungserbringer.CloseRecordSet
        CloseRecordSet()
    End Sub

    ''' <summary>
    ''' ObjektLeseFelderAnzahl and ObjektSchreibFelderAnzahl return the class member's Integer
    ''' unchanged.
    ''' </summary>
    Private Function ILeistungserbringer_ObjektLeseFelderAnzahl() As Integer Implements ILeistungserbringer.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function ILeistungserbringer_ObjektSchreibFelderAnzahl() As Integer Implements ILeistungserbringer.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' This is a parameterized property, so the same sFelder argument is passed to both the getter
    ''' and the setter of the class's RecordSet.
    ''' </summary>
    Private Property ILeistungserbringer_RecordSet(sFelder As Object) As Object Implements ILeistungserbringer.RecordSet
        Get
            Return RecordSet(sFelder)
        End Get
        Set(value As Object)
            RecordSet(sFelder) = value
        End Set
    End Property

    ''' <summary>
    ''' Objekt forwards its optional sFelder the same way RecordSetAusgabe does.
    ''' </summary>
    Private Function ILeistungserbringer_Objekt(Optional sFelder As Object = Nothing) As Object Implements ILeistungserbringer.Objekt
        Return Objekt(sFelder)
    End Function

    ''' <summary>
    ''' Liste is read-only through the interface.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_Liste() As Object Implements ILeistungserbringer.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so a reassignment by the class member can flow back through this wrapper to
    ''' the caller, provided that member also takes it ByRef. Where is passed by value.
    ''' </summary>
    Private Function ILeistungserbringer_FeldLesen(ByRef Feld As String, Where As String) As Object Implements ILeistungserbringer.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function

    ''' <summary>
    ''' Unlike the Optional parameters elsewhere, Where is a required String here and in
    ''' RecordSetLesen.
    ''' </summary>
    Private Function ILeistungserbringer_FelderLesen(Felder As Object, Where As String) As Object Implements ILeistungserbringer.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function ILeistungserbringer_RecordSetLesen(Felder As Object, Where As String) As Object Implements ILeistungserbringer.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    ''' <summary>
    ''' AbsolutePosition, like PercentPosition below, is settable through the interface. The value
    ''' is forwarded unchanged, with no range check in the wrapper.
    ''' </summary>
    Private Property ILeistungserbringer_AbsolutePosition() As Integer Implements ILeistungserbringer.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(value As Integer)
            AbsolutePosition = value
        End Set
    End Property

    ''' <summary>
    ''' BOF, Count and EOF are read-only snapshots from the class; the interface cannot change them
    ''' directly.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_BOF() As Boolean Implements ILeistungserbringer.BOF
        Get
            Return BOF
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_Count() As Integer Implements ILeistungserbringer.Count
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_EOF() As Boolean Implements ILeistungserbringer.EOF
        Get
            Return EOF
        End Get
    End Property

    ''' <summary>
    ''' LockEdits is exposed read-only.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_LockEdits() As Boolean Implements ILeistungserbringer.LockEdits
        Get
            Return LockEdits
        End Get
    End Property

    ''' <summary>
    ''' NameEnvironment, NameConnection and NameRecordSet are read-only Strings taken directly from
    ''' the class members.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_NameEnvironment() As String Implements ILeistungserbringer.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_NameConnection() As String Implements ILeistungserbringer.NameConnection
        Get
            Return NameConnection
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_NameRecordSet() As String Implements ILeistungserbringer.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property

    ''' <summary>
    ''' PercentPosition is a Single, so fractional positions pass through without rounding here.
    ''' </summary>
    Private Property ILeistungserbringer_PercentPosition() As Single Implements ILeistungserbringer.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set(value As Single)
            PercentPosition = value
        End Set
    End Property

    ''' <summary>
    ''' Restartable and RowCount are read-only. Updatable is also read-only and is typed Integer
    ''' rather than Boolean.
    ''' </summary>
    Private ReadOnly Property ILeistungserbringer_Restartable() As Boolean Implements ILeistungserbringer.Restartable
        Get
            Return Restartable
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_RowCount() As Integer Implements ILeistungserbringer.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private ReadOnly Property ILeistungserbringer_Updatable() As Integer Implements ILeistungserbringer.Updatable
        Get
            Return Updatable
        End Get
    End Property

    ''' <summary>
    ''' NummerZiehen returns the class member's Integer result unchanged.
    ''' </summary>
    Private Function ILeistungserbringer_NummerZiehen() As Integer Implements ILeistungserbringer.NummerZiehen
        Return NummerZiehen()
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete forward directly. Any required order between them is up to
    ''' the class members.
    ''' </summary>
    Private Sub ILeistungserbringer_Edit() Implements ILeistungserbringer.Edit
        Edit()
    End Sub

    ''' <summary>
    ''' An omitted nNummer is forwarded as Nothing, typed Object rather than Integer.
    ''' </summary>
    Private Sub ILeistungserbringer_AddNew(Optional nNummer As Object = Nothing) Implements ILeistungserbringer.AddNew
        AddNew(nNummer)
    End Sub

    Private Sub ILeistungserbringer_Update() Implements ILeistungserbringer.Update
        Update()
    End Sub

    Private Sub ILeistungserbringer_Delete() Implements ILeistungserbringer.Delete
        Delete()
    End Sub

    ''' <summary>
    ''' nZeilen is required here, unlike KennungLesen, which defaults to Nothing in Move and in the
    ''' four MoveX wrappers below.
    ''' </summary>
    Private Sub ILeistungserbringer_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements ILeistungserbringer.Move
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub ILeistungserbringer_MoveFirst(Optional KennungLesen As Object = Nothing) Implements ILeistungserbringer.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub ILeistungserbringer_MoveLast(Optional KennungLesen As Object = Nothing) Implements ILeistungserbringer.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub ILeistungserbringer_MoveNext(Optional KennungLesen As Object = Nothing) Implements ILeistungserbringer.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub ILeistungserbringer_MovePrevious(Optional KennungLesen As Object = Nothing) Implements ILeistungserbringer.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    ''' <summary>
    ''' Requery takes a required Integer nZeilen and has no optional arguments.
    ''' </summary>
    Private Sub ILeistungserbringer_Requery(nZeilen As Integer) Implements ILeistungserbringer.Requery
        Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' StringRef is a String passthrough in both directions.
    ''' </summary>
    Private Property ILeistungserbringer_StringRef() As String Implements ILeistungserbringer.StringRef
        Get
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' NoDestroy is a Boolean passthrough in both directions.
    ''' </summary>
    Private Property ILeistungserbringer_NoDestroy() As Boolean Implements ILeistungserbringer.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(value As Boolean)
            NoDestroy = value
        End Set
    End Property

	''' <summary>
	''' Serializable allows Record to go through .NET serialization. ComVisible(False) from
	''' System.Runtime.InteropServices keeps it out of the COM view.
	''' </summary>
	<System.Serializable(), ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Field prefixes follow the type: s for String, v for Object, b for Boolean, d for Date,
        ''' and n or l for Integer. A new Record starts with Strings and Objects as Nothing, numbers
        ''' as 0 and Booleans as False.
        ''' </summary>
        Public nNummer As Integer
        Public sIK As String
        Public sName As String
        Public sStraße As String
        Public sPLZ As String
        Public sOrt As String
        Public sTelefon As String
        Public sHinweis As String
        ''' <summary>
        ''' Record is a value type, so assigning it copies all fields. Object fields such as
        ''' vAnsprechpartner are copied as references.
        ''' </summary>
        Public vAnsprechpartner As Object
        Public lKrankenhausNr As Integer
        Public vNachrichtenFilter As Object
        Public sAbrechnungsCode As String
        Public sTarifKennzeichen As String
        Public sRechnungsArt As String
        Public sAbrechnungsCode105 As String
        Public sTarifKennzeichen105 As String
        Public sRechnungsArt105 As String
        Public vZertifikat As Object
        Public vBindungen As Object
        Public vVerschlüsselung As Object
        Public vLEAbrSchlüssel As Object
        ''' <summary>
        ''' When unset, dMonatErsteAbrechnung is the default Date of 1 January 0001, not Nothing.
        ''' </summary>
        Public dMonatErsteAbrechnung As Date
        Public bIsVerdichtung302 As Boolean
        Public bAbrechnungsCodeÜberschreiben As Boolean
        Public bAbrechnungsCodeÜberschreiben105 As Boolean
        Public bAbrechnungsCodeÜberschreiben300 As Boolean
        Public sUmsatzsteuernummer As String
        Public bUmsatzsteuerBefreit As Boolean
        Public vSkontoTabelle As Object
        Public sUmsatzsteuernummer105 As String
        Public bUmsatzsteuerBefreit105 As Boolean
        Public vSkontoTabelle105 As Object
        Public sUmsatzsteuernummer300 As String
        Public bUmsatzsteuerBefreit300 As Boolean
        Public vSkontoTabelle300 As Object
        Public sBundesland As String
        Public sKVBezirk As String
        Public sAbrechnungsCode300 As String
        Public sTarifKennzeichen300 As String
		Public sRechnungsArt300 As String
		''' <summary>
		''' This field is Integer and has no type prefix, while the interface's HinweisText is
		''' Object.
		''' </summary>
		Public HinweisText As Integer

        ''' <summary>
        ''' There is one Object field per contact suffix, holding what the interface spreads across
        ''' separate name, telephone, fax and email strings.
        ''' </summary>
        Public vAnsprechpartner105 As Object
        Public vAnsprechpartner300 As Object
        Public vAnsprechpartner295 As Object
        ''' <summary>
        ''' This single field is the only Software slot in Record.
        ''' </summary>
        Public vSoftware As Object
        Public sVertragsbereich295 As String
        ''' <summary>
        ''' vBank is a single Object standing where the interface has five bank strings.
        ''' </summary>
        Public vBank As Object
        ''' <summary>
        ''' Gekuendigt and GekuendigtAb have no prefix. When unset they default to False and 1
        ''' January 0001.
        ''' </summary>
        Public Gekuendigt As Boolean
        Public GekuendigtAb As Date


    End Structure

End Class
