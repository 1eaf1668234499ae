' Exposes to COM clients a client-side proxy for one remote object type, whose fields and
' record-set operations all live on the remote side. Each interface member other than StringRef
' and NoDestroy passes CheckRef, a remote operation name and an array of parameter names to a
' ClntOrbHelper routine, and rethrows any PCSVBException from that call as a COMException. The
' class keeps no data fields of its own, only two name constants plus the StringRef and NoDestroy
' values held by IXRORIOObject. It tracks no open or cursor state and enforces no order among
' OpenObject, OpenRecordSet, the Move calls, Edit, AddNew, Update and Delete; each call is
' forwarded as it is made. For .NET callers, Record together with RecordLesen and RecordSchreiben
' wraps the two bulk field calls in a typed structure.
Imports System.Runtime.InteropServices
Imports System.Runtime.CompilerServices
''' <summary>
''' ClassInterfaceType.None with ComDefaultInterface means COM clients reach this object only
''' through INachrichtenZusatz300 and no class interface is generated. Public members that are not
''' on that interface, such as RecordLesen, are therefore not callable from COM. The Guid and ProgId
''' are registration identities, so changing either makes existing registrations and late-bound
''' clients that create the object by ProgId miss this class.
''' </summary>
<ComVisible(True)> <Guid("FA62B6F6-4395-56AE-B1F6-181294B43BBD")> <ProgId("PriteRia.NachrichtenZusatz300")> <ClassInterface(ClassInterfaceType.None)> <ComDefaultInterface(GetType(INachrichtenZusatz300))> Public NotInheritable Class NachrichtenZusatz300
    Inherits IXRORIOObject
    Implements INachrichtenZusatz300
    ''' <summary>
    ''' Type identifier returned by getId. It has the "IDL:module/name:version" layout of a CORBA
    ''' repository ID, so the text must match the identifier the remote side expects for this
    ''' interface.
    ''' </summary>
    Private Const sTypeId = "IDL:IXRORIO/NachrichtenZusatz300:1.0"
    ''' <summary>
    ''' Name handed to the base class through the ClassName override. It is kept separate from
    ''' sTypeId, which carries the full repository-style identifier.
    ''' </summary>
    Private Const _sClassName As String = "NachrichtenZusatz300"

    ''' <summary>
    ''' Overrides the base member so that code working through IXRORIOObject receives this class's
    ''' type identifier rather than a generic one.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Performs no remote call and no setup of its own. Any binding to a remote object happens
    ''' later, through base-class state such as StringRef, before CheckRef is used.
    ''' </summary>
    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Supplies the plain class name to IXRORIOObject. What the base does with it is decided there,
    ''' not here.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the remote "Export" operation and returns its result untouched as Object. When
    ''' isStruktur is omitted it arrives as Nothing and is sent that way, so the remote side decides
    ''' how a missing argument behaves.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements INachrichtenZusatz300.Export
        ' A Static local in an instance method exists once per object, so this names array is
        ' built on the first call and reused afterwards. Its entries must stay in the same order
        ' as the values handed to the helper, because the helper receives names and values as
        ' parallel lists.
        Static paramNames As String() = New String() {"isStruktur"}
        Try
            ' CheckRef is evaluated on every call and passed first. The second argument is the
            ' remote operation name, which is matched as text, so renaming this .NET method leaves
            ' the remote name unchanged and vice versa.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", paramNames, isStruktur)
        Catch ex As PCSVBException
            ' Maps the remote error to a COM HRESULT by adding its number to &H800A0000. For
            ' example, ex.number = 5 yields 0x800A0005, which is the facility range Visual Basic
            ' uses for its own error numbers. The description is kept as the message. Exceptions
            ' of any other type are not caught and propagate unchanged.
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The .NET name is Import but the remote operation is "_Import", with a leading underscore.
    ''' Any change must keep that remote string as it is. vVorgabe is required; vDummy is optional
    ''' and is forwarded as Nothing when it is omitted.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements INachrichtenZusatz300.Import
        Static paramNames As String() = New String() {"vVorgabe", "vDummy"}
        Try
            ' Both arguments are sent even when vDummy was not supplied, so the remote side always
            ' sees two values matching the two names.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", paramNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Returns whatever the remote "ObjektLeseFelder" call yields, as an untyped Object.
    ''' ObjektLeseFelderAnzahl fetches the matching count in a separate round trip.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements INachrichtenZusatz300.ObjektLeseFelder
        Static paramNames As String() = New String() {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Counterpart to ObjektLeseFelder for the "ObjektSchreibFelder" operation. Its count comes
    ''' from ObjektSchreibFelderAnzahl, again in its own call.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements INachrichtenZusatz300.ObjektSchreibFelder
        Static paramNames As String() = New String() {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Fetches all 23 values of the current object in one remote call instead of 23 property
    ''' getters. Every parameter is ByRef so the helper can write results back into the caller's
    ''' variables. RecordLesen relies on this by passing array elements, which Visual Basic allows
    ''' to be passed ByRef.
    ''' </summary>
    Public Sub NachrichtenZusatz300Lesen( _
    Optional ByRef nNummer As Object = Nothing, _
    Optional ByRef lNachrichtNr As Object = Nothing, _
    Optional ByRef sLeistungserbringerIK As Object = Nothing, _
    Optional ByRef sKrankenkassenIK As Object = Nothing, _
    Optional ByRef sKartenIK As Object = Nothing, _
    Optional ByRef sAbrechnungsCode As Object = Nothing, _
    Optional ByRef sTarifKennzeichen As Object = Nothing, _
    Optional ByRef sRechnungsArt As Object = Nothing, _
    Optional ByRef sRechnungsNrIntern As Object = Nothing, _
    Optional ByRef sEinzelRechnungsNrIntern As Object = Nothing, _
    Optional ByRef sBelegNrIntern As Object = Nothing, _
    Optional ByRef sRechnungsNrExtern As Object = Nothing, _
    Optional ByRef sEinzelRechnungsNrExtern As Object = Nothing, _
    Optional ByRef sBelegNrExtern As Object = Nothing, _
    Optional ByRef dAbrechnungsDatum As Object = Nothing, _
    Optional ByRef lGesamtbetragBrutto As Object = Nothing, _
    Optional ByRef lGesamtbetragZuzahlung As Object = Nothing, _
    Optional ByRef sVerarbeitungskennzeichen As Object = Nothing, _
    Optional ByRef sWährung As Object = Nothing, _
    Optional ByRef sIKKHG As Object = Nothing, _
    Optional ByRef sIKKKG As Object = Nothing, _
    Optional ByRef bIstIrrläufer As Object = Nothing, _
    Optional ByRef sImagename As Object = Nothing) Implements INachrichtenZusatz300.NachrichtenZusatz300Lesen
        ' These 23 names are sent alongside the ByRef values in exactly this order. Adding,
        ' removing or reordering a parameter means changing this array, the helper call and
        ' RecordLesen together.
        Static paramNames As String() = New String() {"nNummer", "lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKartenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sRechnungsNrIntern", "sEinzelRechnungsNrIntern", "sBelegNrIntern", "sRechnungsNrExtern", "sEinzelRechnungsNrExtern", "sBelegNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragZuzahlung", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKKG", "bIstIrrläufer", "sImagename"}
        Try
            ' The same 23 variables are passed on, so anything the helper writes into them reaches
            ' the original caller. If the remote call fails, the COMException is thrown after
            ' whatever the helper had already written.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "NachrichtenZusatz300Lesen", paramNames, nNummer, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKartenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sEinzelRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sEinzelRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKKG, bIstIrrläufer, sImagename)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the object's values in one remote call. Unlike NachrichtenZusatz300Lesen, it takes no
    ''' nNummer, which matches Nummer being a read-only property, and all 22 parameters are ByVal,
    ''' so nothing flows back to the caller.
    ''' </summary>
    Public Sub NachrichtenZusatz300Schreiben( _
    Optional ByVal lNachrichtNr As Object = Nothing, _
    Optional ByVal sLeistungserbringerIK As Object = Nothing, _
    Optional ByVal sKrankenkassenIK As Object = Nothing, _
    Optional ByVal sKartenIK As Object = Nothing, _
    Optional ByVal sAbrechnungsCode As Object = Nothing, _
    Optional ByVal sTarifKennzeichen As Object = Nothing, _
    Optional ByVal sRechnungsArt As Object = Nothing, _
    Optional ByVal sRechnungsNrIntern As Object = Nothing, _
    Optional ByVal sEinzelRechnungsNrIntern As Object = Nothing, _
    Optional ByVal sBelegNrIntern As Object = Nothing, _
    Optional ByVal sRechnungsNrExtern As Object = Nothing, _
    Optional ByVal sEinzelRechnungsNrExtern As Object = Nothing, _
    Optional ByVal sBelegNrExtern As Object = Nothing, _
    Optional ByVal dAbrechnungsDatum As Object = Nothing, _
    Optional ByVal lGesamtbetragBrutto As Object = Nothing, _
    Optional ByVal lGesamtbetragZuzahlung As Object = Nothing, _
    Optional ByVal sVerarbeitungskennzeichen As Object = Nothing, _
    Optional ByVal sWährung As Object = Nothing, _
    Optional ByVal sIKKHG As Object = Nothing, _
    Optional ByVal sIKKKG As Object = Nothing, _
    Optional ByVal bIstIrrläufer As Object = Nothing, _
    Optional ByVal sImagename As Object = Nothing) Implements INachrichtenZusatz300.NachrichtenZusatz300Schreiben
        ' Holds 22 names, one for each ByVal parameter, in declaration order. Omitted parameters
        ' are still named and are sent as Nothing.
        Static paramNames As String() = New String() {"lNachrichtNr", "sLeistungserbringerIK", "sKrankenkassenIK", "sKartenIK", "sAbrechnungsCode", "sTarifKennzeichen", "sRechnungsArt", "sRechnungsNrIntern", "sEinzelRechnungsNrIntern", "sBelegNrIntern", "sRechnungsNrExtern", "sEinzelRechnungsNrExtern", "sBelegNrExtern", "dAbrechnungsDatum", "lGesamtbetragBrutto", "lGesamtbetragZuzahlung", "sVerarbeitungskennzeichen", "sWährung", "sIKKHG", "sIKKKG", "bIstIrrläufer", "sImagename"}
        Try
            ' Any omitted optional argument goes out as Nothing next to its name. Whether Nothing
            ' means "leave unchanged" or "clear" is decided by the remote operation, not by this
            ' method.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "NachrichtenZusatz300Schreiben", paramNames, lNachrichtNr, sLeistungserbringerIK, sKrankenkassenIK, sKartenIK, sAbrechnungsCode, sTarifKennzeichen, sRechnungsArt, sRechnungsNrIntern, sEinzelRechnungsNrIntern, sBelegNrIntern, sRechnungsNrExtern, sEinzelRechnungsNrExtern, sBelegNrExtern, dAbrechnungsDatum, lGesamtbetragBrutto, lGesamtbetragZuzahlung, sVerarbeitungskennzeichen, sWährung, sIKKHG, sIKKKG, bIstIrrläufer, sImagename)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Read-only, so no "put_Nummer" call exists here. A number can be supplied through AddNew's
    ''' nNummer or obtained from NummerZiehen instead.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer Implements INachrichtenZusatz300.Nummer
        Get
            Static paramNames As String() = New String() {}
            Try
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Each property maps to a "get_" and a "put_" remote operation named after the property. Every
    ''' Get or Set is a separate round trip, and no value is cached locally, so reading the same
    ''' property twice asks the remote side twice.
    ''' </summary>
    Public Property NachrichtNr() As Integer Implements INachrichtenZusatz300.NachrichtNr
        Get
            Static paramNames As String() = New String() {}
            Try
                NachrichtNr = ClntOrbHelper.fnl_(CheckRef, "get_NachrichtNr", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static paramNames As String() = New String() {"value"}
            Try
                ' Setters send a single parameter named "value". The remote put operation looks it
                ' up by that name, so the string in paramNames must stay "value".
                ClntOrbHelper.prc_vl(CheckRef, "put_NachrichtNr", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String fields follow the same pattern as NachrichtNr, differing only in the ClntOrbHelper
    ''' routines used and in String as the .NET type. The remote operation names repeat the property
    ''' name, including its capitalisation.
    ''' </summary>
    Public Property LeistungserbringerIK() As String Implements INachrichtenZusatz300.LeistungserbringerIK
        Get
            Static paramNames As String() = New String() {}
            Try
                LeistungserbringerIK = ClntOrbHelper.fns_(CheckRef, "get_LeistungserbringerIK", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_LeistungserbringerIK", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Like LeistungserbringerIK, this goes through get_/put_ operations whose names must match the
    ''' remote side exactly.
    ''' </summary>
    Public Property KrankenkassenIK() As String Implements INachrichtenZusatz300.KrankenkassenIK
        Get
            Static paramNames As String() = New String() {}
            Try
                KrankenkassenIK = ClntOrbHelper.fns_(CheckRef, "get_KrankenkassenIK", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_KrankenkassenIK", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property KartenIK() As String Implements INachrichtenZusatz300.KartenIK
        Get
            Static paramNames As String() = New String() {}
            Try
                KartenIK = ClntOrbHelper.fns_(CheckRef, "get_KartenIK", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_KartenIK", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property AbrechnungsCode() As String Implements INachrichtenZusatz300.AbrechnungsCode
        Get
            Static paramNames As String() = New String() {}
            Try
                AbrechnungsCode = ClntOrbHelper.fns_(CheckRef, "get_AbrechnungsCode", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_AbrechnungsCode", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The property is spelled Tarifkennzeichen while the matching Lesen/Schreiben parameter is
    ''' sTarifKennzeichen. Only the remote operation strings "get_Tarifkennzeichen" and
    ''' "put_Tarifkennzeichen" matter for the call.
    ''' </summary>
    Public Property Tarifkennzeichen() As String Implements INachrichtenZusatz300.Tarifkennzeichen
        Get
            Static paramNames As String() = New String() {}
            Try
                Tarifkennzeichen = ClntOrbHelper.fns_(CheckRef, "get_Tarifkennzeichen", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Tarifkennzeichen", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The remote operations use the property's spelling "Rechnungsart", not the parameter's
    ''' "RechnungsArt".
    ''' </summary>
    Public Property Rechnungsart() As String Implements INachrichtenZusatz300.Rechnungsart
        Get
            Static paramNames As String() = New String() {}
            Try
                Rechnungsart = ClntOrbHelper.fns_(CheckRef, "get_Rechnungsart", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Rechnungsart", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property RechnungsNrIntern() As String Implements INachrichtenZusatz300.RechnungsNrIntern
        Get
            Static paramNames As String() = New String() {}
            Try
                RechnungsNrIntern = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrIntern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrIntern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property EinzelRechnungsNrIntern() As String Implements INachrichtenZusatz300.EinzelRechnungsNrIntern
        Get
            Static paramNames As String() = New String() {}
            Try
                EinzelRechnungsNrIntern = ClntOrbHelper.fns_(CheckRef, "get_EinzelRechnungsNrIntern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_EinzelRechnungsNrIntern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property BelegNrIntern() As String Implements INachrichtenZusatz300.BelegNrIntern
        Get
            Static paramNames As String() = New String() {}
            Try
                BelegNrIntern = ClntOrbHelper.fns_(CheckRef, "get_BelegNrIntern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrIntern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property RechnungsNrExtern() As String Implements INachrichtenZusatz300.RechnungsNrExtern
        Get
            Static paramNames As String() = New String() {}
            Try
                RechnungsNrExtern = ClntOrbHelper.fns_(CheckRef, "get_RechnungsNrExtern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_RechnungsNrExtern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property EinzelRechnungsNrExtern() As String Implements INachrichtenZusatz300.EinzelRechnungsNrExtern
        Get
            Static paramNames As String() = New String() {}
            Try
                EinzelRechnungsNrExtern = ClntOrbHelper.fns_(CheckRef, "get_EinzelRechnungsNrExtern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_EinzelRechnungsNrExtern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property BelegNrExtern() As String Implements INachrichtenZusatz300.BelegNrExtern
        Get
            Static paramNames As String() = New String() {}
            Try
                BelegNrExtern = ClntOrbHelper.fns_(CheckRef, "get_BelegNrExtern", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_BelegNrExtern", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The getter assigns the helper's result to a Date, and the setter passes a Date. Dates go
    ''' through their own routine pair rather than the String or Integer ones.
    ''' </summary>
    Public Property AbrechnungsDatum() As Date Implements INachrichtenZusatz300.AbrechnungsDatum
        Get
            Static paramNames As String() = New String() {}
            Try
                AbrechnungsDatum = ClntOrbHelper.fnd_(CheckRef, "get_AbrechnungsDatum", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Date)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vd(CheckRef, "put_AbrechnungsDatum", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Amounts travel as Integer, so any fractional unit has to be encoded by the remote side. A
    ''' value outside the Int32 range cannot be represented by this property.
    ''' </summary>
    Public Property GesamtbetragBrutto() As Integer Implements INachrichtenZusatz300.GesamtbetragBrutto
        Get
            Static paramNames As String() = New String() {}
            Try
                GesamtbetragBrutto = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragBrutto", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragBrutto", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same Integer transport as GesamtbetragBrutto, through its own get_/put_ operations.
    ''' </summary>
    Public Property GesamtbetragZuzahlung() As Integer Implements INachrichtenZusatz300.GesamtbetragZuzahlung
        Get
            Static paramNames As String() = New String() {}
            Try
                GesamtbetragZuzahlung = ClntOrbHelper.fnl_(CheckRef, "get_GesamtbetragZuzahlung", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_GesamtbetragZuzahlung", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property Verarbeitungskennzeichen() As String Implements INachrichtenZusatz300.Verarbeitungskennzeichen
        Get
            Static paramNames As String() = New String() {}
            Try
                Verarbeitungskennzeichen = ClntOrbHelper.fns_(CheckRef, "get_Verarbeitungskennzeichen", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Verarbeitungskennzeichen", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The .NET property keeps the umlaut, but the remote operations are spelled "get_Waehrung" and
    ''' "put_Waehrung". Renaming either side must keep this mapping.
    ''' </summary>
    Public Property Währung() As String Implements INachrichtenZusatz300.Währung
        Get
            Static paramNames As String() = New String() {}
            Try
                Währung = ClntOrbHelper.fns_(CheckRef, "get_Waehrung", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Waehrung", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The remote operation names repeat the property name exactly.
    ''' </summary>
    Public Property IKKHG() As String Implements INachrichtenZusatz300.IKKHG
        Get
            Static paramNames As String() = New String() {}
            Try
                IKKHG = ClntOrbHelper.fns_(CheckRef, "get_IKKHG", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_IKKHG", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    Public Property IKKKG() As String Implements INachrichtenZusatz300.IKKKG
        Get
            Static paramNames As String() = New String() {}
            Try
                IKKKG = ClntOrbHelper.fns_(CheckRef, "get_IKKKG", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_IKKKG", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As with Währung, the umlaut becomes "ae" in the remote names "get_IstIrrlaeufer" and
    ''' "put_IstIrrlaeufer". The value travels as Boolean.
    ''' </summary>
    Public Property IstIrrläufer() As Boolean Implements INachrichtenZusatz300.IstIrrläufer
        Get
            Static paramNames As String() = New String() {}
            Try
                IstIrrläufer = ClntOrbHelper.fnb_(CheckRef, "get_IstIrrlaeufer", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Boolean)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef, "put_IstIrrlaeufer", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' A plain string field with get_/put_ operations like the others.
    ''' </summary>
    Public Property Imagename() As String Implements INachrichtenZusatz300.Imagename
        Get
            Static paramNames As String() = New String() {}
            Try
                Imagename = ClntOrbHelper.fns_(CheckRef, "get_Imagename", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As String)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Imagename", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so a Visual Basic caller can write obj("Name") to read or set any field by
    ''' name without a dedicated property. The getter sends only sFeldName; the setter sends the
    ''' name first and then the value.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements INachrichtenZusatz300.Feld
        Get
            Static paramNames As String() = New String() {"sFeldName"}
            Try
                ' Returns Object because the field type depends on the name given. Whether an
                ' unknown name raises a PCSVBException, which is then converted here, is decided
                ' by the remote operation.
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", paramNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Object)
            Static paramNames As String() = New String() {"sFeldName", "value"}
            Try
                ' The parameter order here, sFeldName then value, is fixed by the names array just
                ' above.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", paramNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Read-only identification data for the object, returned untyped from "get_ObjektKennung".
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object Implements INachrichtenZusatz300.ObjektKennung
        Get
            Static paramNames As String() = New String() {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Unlike ObjektKennung and ObjektKriterien, this is fetched as a String.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String Implements INachrichtenZusatz300.ObjektEintrag
        Get
            Static paramNames As String() = New String() {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returned as an untyped Object straight from the remote getter.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object Implements INachrichtenZusatz300.ObjektKriterien
        Get
            Static paramNames As String() = New String() {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Optional sFelder is forwarded as Nothing when it is omitted. The structure of the returned
    ''' Object is defined remotely and passed through unchanged.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz300.RecordSetAusgabe
        Static paramNames As String() = New String() {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", paramNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Sends the session id to the remote "OpenObject" operation. This class records neither the id
    ''' nor the fact that the object was opened.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements INachrichtenZusatz300.OpenObject
        Static paramNames As String() = New String() {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", paramNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Remote counterpart to OpenObject. Nothing local is reset, so later calls are still forwarded
    ''' and the remote side decides how they fail.
    ''' </summary>
    Public Sub CloseObject() Implements INachrichtenZusatz300.CloseObject
        Static paramNames As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and are forwarded as Nothing when omitted. Three values are
    ''' sent to match the three names, in the order sWhere, sSortedBy, bNoReadFirst.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements INachrichtenZusatz300.OpenRecordSet
        Static paramNames As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' The values pass through as Object without being checked, so a filter or sort text
            ' reaches the remote side exactly as the caller wrote it.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", paramNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the remote record set. No local cursor or cache exists here to clear.
    ''' </summary>
    Public Sub CloseRecordSet() Implements INachrichtenZusatz300.CloseRecordSet
        Static paramNames As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The count comes from a separate remote call and is not derived from ObjektLeseFelder. The
    ''' two are only consistent if the remote side keeps them so.
    ''' </summary>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements INachrichtenZusatz300.ObjektLeseFelderAnzahl
        Static paramNames As String() = New String() {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Like ObjektLeseFelderAnzahl, this is a separate remote call for the write-field count.
    ''' </summary>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements INachrichtenZusatz300.ObjektSchreibFelderAnzahl
        Static paramNames As String() = New String() {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Parameterised by sFelder in both directions. The Set block comes first here, but Visual
    ''' Basic does not care about accessor order.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements INachrichtenZusatz300.RecordSet
        Set(value As Object)
            Static paramNames As String() = New String() {"sFelder", "value"}
            Try
                ' The setter sends sFelder and then value, named by the two-entry array above.
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", paramNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
        Get
            Static paramNames As String() = New String() {"sFelder"}
            Try
                ' The getter sends only sFelder and returns the remote result untouched.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", paramNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Forwards optional sFelder, or Nothing when omitted, to the remote "Objekt" operation and
    ''' passes its result back as Object.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements INachrichtenZusatz300.Objekt
        Static paramNames As String() = New String() {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", paramNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' The list comes back as Object from one remote getter; its shape is defined by the remote
    ''' side.
    ''' </summary>
    Public ReadOnly Property Liste() As Object Implements INachrichtenZusatz300.Liste
        Get
            Static paramNames As String() = New String() {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is declared ByRef and handed straight to the helper, so any value the helper writes
    ''' into it reaches the caller's variable. Where is sent as a String after it.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements INachrichtenZusatz300.FeldLesen
        Static paramNames As String() = New String() {"Feld", "Where"}
        Try
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", paramNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Felder is untyped, so one or several field names can be passed in whatever form the remote
    ''' operation accepts. Where follows as a String.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatz300.FelderLesen
        Static paramNames As String() = New String() {"Felder", "Where"}
        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", paramNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Same arguments as FelderLesen but a different remote operation. The two differ only in the
    ''' operation name sent.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements INachrichtenZusatz300.RecordSetLesen
        Static paramNames As String() = New String() {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", paramNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Cursor position on the remote record set, read and written through get_/put_ calls. Setting
    ''' it moves the remote cursor; nothing is tracked locally.
    ''' </summary>
    Public Property AbsolutePosition() As Integer Implements INachrichtenZusatz300.AbsolutePosition
        Get
            Static paramNames As String() = New String() {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Integer)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Each read is a fresh remote call, so a loop testing BOF or EOF costs one round trip per
    ''' test.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean Implements INachrichtenZusatz300.BOF
        Get
            Static paramNames As String() = New String() {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Count and RowCount are read through different remote operations. This class does not assume
    ''' that they agree.
    ''' </summary>
    Public ReadOnly Property Count() As Integer Implements INachrichtenZusatz300.Count
        Get
            Static paramNames As String() = New String() {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Paired with BOF. Loops that call MoveNext until EOF is true make two remote calls per step.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean Implements INachrichtenZusatz300.EOF
        Get
            Static paramNames As String() = New String() {}
            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returned as Boolean from "get_LockEdits". The property is read-only here.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean Implements INachrichtenZusatz300.LockEdits
        Get
            Static paramNames As String() = New String() {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Read-only descriptive name fetched from the remote side, as are NameConnection and
    ''' NameRecordSet.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String Implements INachrichtenZusatz300.NameEnvironment
        Get
            Static paramNames As String() = New String() {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NameConnection() As String Implements INachrichtenZusatz300.NameConnection
        Get
            Static paramNames As String() = New String() {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The third name getter, again a plain remote String read.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String Implements INachrichtenZusatz300.NameRecordSet
        Get
            Static paramNames As String() = New String() {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The only Single-typed property. It is read and written through its own routine pair, like
    ''' the other get_/put_ properties.
    ''' </summary>
    Public Property PercentPosition() As Single Implements INachrichtenZusatz300.PercentPosition
        Get
            Static paramNames As String() = New String() {}
            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
        Set(value As Single)
            Static paramNames As String() = New String() {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", paramNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Read-only Boolean from the remote side.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean Implements INachrichtenZusatz300.Restartable
        Get
            Static paramNames As String() = New String() {}
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' See Count. This is a separate remote getter with an Integer result.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer Implements INachrichtenZusatz300.RowCount
        Get
            Static paramNames As String() = New String() {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Despite the Boolean-sounding name, the result is assigned to an Integer. Callers must
    ''' compare against whatever numbers the remote side returns rather than treating it as a flag.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer Implements INachrichtenZusatz300.Updatable
        Get
            Static paramNames As String() = New String() {}
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", paramNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, &H800A0000 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer produced by the remote "NummerZiehen" operation. The number is not
    ''' stored in this object.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements INachrichtenZusatz300.NummerZiehen
        Static paramNames As String() = New String() {}
        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Edit, AddNew, Update and Delete are plain forwards. Any requirement such as calling Edit
    ''' before Update is enforced, if at all, by the remote side.
    ''' </summary>
    Public Sub Edit() Implements INachrichtenZusatz300.Edit
        Static paramNames As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Optional nNummer is forwarded as Nothing when it is omitted.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements INachrichtenZusatz300.AddNew
        Static paramNames As String() = New String() {"nNummer"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", paramNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Sends no arguments; the remote side works from its own current state.
    ''' </summary>
    Public Sub Update() Implements INachrichtenZusatz300.Update
        Static paramNames As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Update", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes on the remote side. No local state exists here to invalidate.
    ''' </summary>
    Public Sub Delete() Implements INachrichtenZusatz300.Delete
        Static paramNames As String() = New String() {}
        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", paramNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Moves by nZeilen rows; a negative count is sent as given. KennungLesen is optional and
    ''' forwarded as Nothing when omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz300.Move
        Static paramNames As String() = New String() {"nZeilen", "KennungLesen"}
        Try
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", paramNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious each send only the optional KennungLesen. The
    ''' direction is carried solely by the remote operation name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz300.MoveFirst
        Static paramNames As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz300.MoveLast
        Static paramNames As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz300.MoveNext
        Static paramNames As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements INachrichtenZusatz300.MovePrevious
        Static paramNames As String() = New String() {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Has no access modifier, and a Sub in a class is Public by default, so it is exposed like the
    ''' other members. nZeilen is sent as an Integer.
    ''' </summary>
    Sub Requery(ByVal nZeilen As Integer) Implements INachrichtenZusatz300.Requery
        Static paramNames As String() = New String() {"nZeilen"}
        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", paramNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, &H800A0000 + ex.number)
        End Try
    End Sub


    ''' <summary>
    ''' The Implements clause has to be on a member of this class, so this override simply passes
    ''' through to IXRORIOObject. That exposes the base value on the COM interface without changing
    ''' how it is stored.
    ''' </summary>
    Public Overloads Overrides Property StringRef() As String Implements INachrichtenZusatz300.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through as StringRef, so that NoDestroy appears on INachrichtenZusatz300 while the
    ''' value stays in the base class.
    ''' </summary>
    Public Overloads Overrides Property NoDestroy() As Boolean Implements INachrichtenZusatz300.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Typed copy of the values that NachrichtenZusatz300Lesen returns, with fields in the same
    ''' order as its parameters. ComVisible(False) keeps it off the COM surface; Serializable lets
    ''' .NET serialise it.
    ''' </summary>
    <ComVisible(False)> <Serializable()> Public Structure Record
        ''' <summary>
        ''' Filled by RecordLesen but not sent by RecordSchreiben, because
        ''' NachrichtenZusatz300Schreiben has no nNummer parameter.
        ''' </summary>
        Public nNummer As Integer
        Public lNachrichtNr As Integer
        Public sLeistungserbringerIK As String
        Public sKrankenkassenIK As String
        Public sKartenIK As String
        Public sAbrechnungsCode As String
        Public sTarifKennzeichen As String
        Public sRechnungsArt As String
        Public sRechnungsNrIntern As String
        Public sEinzelRechnungsNrIntern As String
        Public sBelegNrIntern As String
        Public sRechnungsNrExtern As String
        Public sEinzelRechnungsNrExtern As String
        Public sBelegNrExtern As String
        ''' <summary>
        ''' When the remote value is Nothing, Convert.ToDateTime leaves this at DateTime.MinValue.
        ''' </summary>
        Public dAbrechnungsDatum As Date
        ''' <summary>
        ''' Integer fields receive 0 when the remote side left the slot as Nothing.
        ''' </summary>
        Public lGesamtbetragBrutto As Integer
        Public lGesamtbetragZuzahlung As Integer
        Public sVerarbeitungskennzeichen As String
        Public sWährung As String
        Public sIKKHG As String
        Public sIKKKG As String
        ''' <summary>
        ''' Receives False when the slot came back as Nothing.
        ''' </summary>
        Public bIstIrrläufer As Boolean
        Public sImagename As String
    End Structure

    ''' <summary>
    ''' Hidden from COM. It gives .NET callers a Record in one remote round trip instead of 23
    ''' property reads. A COMException from NachrichtenZusatz300Lesen propagates unchanged.
    ''' </summary>
    <ComVisible(False)> Public Function RecordLesen() As Record
        ' v(22) declares indices 0 through 22, which is 23 slots, one for each ByRef parameter of
        ' NachrichtenZusatz300Lesen.
        Dim v(22) As Object
        ' The array elements are passed ByRef, so whatever the helper writes into each parameter
        ' lands in the matching slot of v.
        NachrichtenZusatz300Lesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22))
        ' Slot indices follow parameter order: 0 is nNummer and 22 is sImagename. Convert.ToInt32
        ' turns Nothing into 0. A value it cannot convert raises a conversion exception, which is
        ' not wrapped as a COMException.
        RecordLesen.nNummer = Convert.ToInt32(v(0))
        RecordLesen.lNachrichtNr = Convert.ToInt32(v(1))
        ' Convert.ToString with an Object argument gives an empty string for Nothing, so string
        ' fields are never Nothing after this call.
        RecordLesen.sLeistungserbringerIK = Convert.ToString(v(2))
        RecordLesen.sKrankenkassenIK = Convert.ToString(v(3))
        RecordLesen.sKartenIK = Convert.ToString(v(4))
        RecordLesen.sAbrechnungsCode = Convert.ToString(v(5))
        RecordLesen.sTarifKennzeichen = Convert.ToString(v(6))
        RecordLesen.sRechnungsArt = Convert.ToString(v(7))
        RecordLesen.sRechnungsNrIntern = Convert.ToString(v(8))
        RecordLesen.sEinzelRechnungsNrIntern = Convert.ToString(v(9))
        RecordLesen.sBelegNrIntern = Convert.ToString(v(10))
        RecordLesen.sRechnungsNrExtern = Convert.ToString(v(11))
        RecordLesen.sEinzelRechnungsNrExtern = Convert.ToString(v(12))
        RecordLesen.sBelegNrExtern = Convert.ToString(v(13))
        ' Slot 14 is the date. Convert.ToDateTime returns DateTime.MinValue for Nothing.
        RecordLesen.dAbrechnungsDatum = Convert.ToDateTime(v(14))
        RecordLesen.lGesamtbetragBrutto = Convert.ToInt32(v(15))
        RecordLesen.lGesamtbetragZuzahlung = Convert.ToInt32(v(16))
        RecordLesen.sVerarbeitungskennzeichen = Convert.ToString(v(17))
        RecordLesen.sWährung = Convert.ToString(v(18))
        RecordLesen.sIKKHG = Convert.ToString(v(19))
        RecordLesen.sIKKKG = Convert.ToString(v(20))
        ' Slot 21 is converted with Convert.ToBoolean, giving False for Nothing.
        RecordLesen.bIstIrrläufer = Convert.ToBoolean(v(21))
        RecordLesen.sImagename = Convert.ToString(v(22))
    End Function
    ''' <summary>
    ''' Hidden from COM. It sends all Record fields except nNummer through
    ''' NachrichtenZusatz300Schreiben in parameter order, and returns an Integer taken from the
    ''' first argument after the call.
    ''' </summary>
    <ComVisible(False)> Public Function RecordSchreiben(r As Record) As Integer
        ' lNachrichtNr is boxed into an Object so that it can be passed as the first parameter and
        ' converted back afterwards.
        Dim v As Object = r.lNachrichtNr
        NachrichtenZusatz300Schreiben(v, r.sLeistungserbringerIK, r.sKrankenkassenIK, r.sKartenIK, r.sAbrechnungsCode, r.sTarifKennzeichen, r.sRechnungsArt, r.sRechnungsNrIntern, r.sEinzelRechnungsNrIntern, r.sBelegNrIntern, r.sRechnungsNrExtern, r.sEinzelRechnungsNrExtern, r.sBelegNrExtern, r.dAbrechnungsDatum, r.lGesamtbetragBrutto, r.lGesamtbetragZuzahlung, r.sVerarbeitungskennzeichen, r.sWährung, r.sIKKHG, r.sIKKKG, r.bIstIrrläufer, r.sImagename)
        ' The first parameter of NachrichtenZusatz300Schreiben is ByVal, so v cannot change during
        ' the call and this returns r.lNachrichtNr as given. For example, r.lNachrichtNr = 42
        ' returns 42.
        RecordSchreiben = Convert.ToInt32(v)
    End Function

End Class
