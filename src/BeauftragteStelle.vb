' Wraps one COM-visible object type whose data operations each pass CheckRef, an operation-name
' string, a static array of parameter names and the caller's arguments to a helper, then hand back
' whatever that helper returns. Every wrapper catches PCSVBException and rethrows it as a
' COMException, so COM and .NET callers see one error shape. COM clients reach the public members
' only through IBeauftragteStelle, whose private implementations at the end of the class call the
' same public wrappers. The nested Record structure with RecordLesen and RecordSchreiben gives
' .NET code a typed view over the 18-value read and the 16-value write. Apart from two constants
' and per-method static name arrays, the class holds no state of its own, and nothing here checks
' that OpenObject, OpenRecordSet or Edit ran before the methods that usually follow them.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients see only
''' the members of IBeauftragteStelle, which is named as the default interface. Registered clients
''' bind to the fixed Guid and ProgId, so changing either breaks existing registrations.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.Guid("075335B7-F1A1-5EDF-834F-9CEC115E7F59"), System.Runtime.InteropServices.ProgId("PriteRia.BeauftragteStelle"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(IBeauftragteStelle))>
Public NotInheritable Class BeauftragteStelle
    Inherits PCSObject
    Implements IBeauftragteStelle
    ''' <summary>
    ''' Type identifier returned by getId. It is a fixed literal and is independent of _sClassName
    ''' below.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/BeauftragteStelle:1.0"

    ''' <summary>
    ''' Every BeauftragteStelle instance reports the same sTypeId value through this override.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function
    ''' <summary>
    ''' The base receives this class name through the ClassName override. The operation strings in
    ''' the wrappers are separate literals and are not built from it.
    ''' </summary>
    Private Const _sClassName As String = "BeauftragteStelle"
    ' Class-Methoden	
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property
    ''' <summary>
    ''' Export and every wrapper below follow one pattern. A Static name array is created once per
    ''' instance on the first call and reused afterwards. It lists the parameter names in the same
    ''' order and count as the arguments passed to the helper, so adding, removing or reordering a
    ''' parameter means editing the array and the call together.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        Static sNames() As String = New String() {"isStruktur"}

        Try
            ' An omitted isStruktur arrives as Nothing and is forwarded as Nothing, so the helper
            ' cannot tell an omitted argument from one explicitly passed as Nothing.
            Export = fnv_vv(CheckRef, "Export", sNames, isStruktur)
        Catch ex As PCSVBException
            ' Only PCSVBException is translated; any other exception passes through unchanged. The
            ' HRESULT is the fixed base plus the error number, added arithmetically: number 13
            ' gives -2146828288 + 13 = -2146828275. Only the description and the number carry over
            ' to the new exception.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        Static sNames() As String = New String() {"vVorgabe", "vDummy"}

        Try
            ' The operation string is "_Import", with a leading underscore that the public member
            ' name lacks. Renaming the method does not change it. An omitted vDummy is forwarded
            ' as Nothing.
            Call prc_vvvv(CheckRef, "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ' Objekt-Funktionen	
    Public Function ObjektLeseFelder() As Object
        ' Even parameterless operations pass an empty name array, so the helper call has the same
        ' shape as for methods with arguments.
        Static sNames() As String = New String() {}

        Try
            ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This works the same way as ObjektLeseFelder and differs only in the operation string. All
    ''' three Objekt...Felder functions return the helper's result untyped, as Object.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object
        Static sNames() As String = New String() {}

        Try
            ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object
        Static sNames() As String = New String() {}

        Try
            ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Every parameter is Optional and ByRef, so a value the helper writes back reaches the
    ''' caller's variable. For an omitted argument the compiler passes a temporary, and anything
    ''' written to it is lost. RecordLesen below passes all 18 so that it captures every one.
    ''' </summary>
    Public Sub BeauftragteStelleLesen( _
	Optional ByRef Nummer As Object = Nothing, _
	Optional ByRef IK As Object = Nothing, _
    Optional ByRef Name As Object = Nothing, _
	Optional ByRef Straße As Object = Nothing, _
	Optional ByRef PLZ As Object = Nothing, _
	Optional ByRef Ort As Object = Nothing, _
	Optional ByRef Telefon As Object = Nothing, _
	Optional ByRef Hinweis As Object = Nothing, _
    Optional ByRef AnsprechPartner As Object = Nothing, _
	Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, _
	Optional ByRef AnsprechpartnerTelefon As Object = Nothing, _
	Optional ByRef AnsprechpartnerFax As Object = Nothing, _
	Optional ByRef AnsprechpartnerVertreter As Object = Nothing, _
    Optional ByRef BeauftragteStelleGruppe As Object = Nothing, _
    Optional ByRef NachrichtenFilter As Object = Nothing, _
	Optional ByRef Zertifikat As Object = Nothing, _
	Optional ByRef Bindungen As Object = Nothing, _
    Optional ByRef Verschlüsselung As Object = Nothing)
        ' These are 18 names, ordered like the argument list below. Zertifikat and Bindungen
        ' appear here but have no counterpart in BeauftragteStelleSchreiben.
        Static sNames() As String = New String() {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "BeauftragteStelleGruppe", "NachrichtenFilter", "Zertifikat", "Bindungen", "Verschlüsselung"}

        Try
            ' Each argument is handed on by reference, so a write made by the helper propagates
            ' through this method back to the original caller's variable.
            Call prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "BeauftragteStelleLesen", sNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, BeauftragteStelleGruppe, NachrichtenFilter, Zertifikat, Bindungen, Verschlüsselung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' This uses the same ByRef pattern as BeauftragteStelleLesen, over four values, each optional
    ''' and each receiving whatever the helper writes back.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen( _
	Optional ByRef ZeitHinzugefügt As Object = Nothing, _
	Optional ByRef BenutzerHinzugefügt As Object = Nothing, _
	Optional ByRef ZeitModifiziert As Object = Nothing, _
     Optional ByRef BenutzerModifiziert As Object = Nothing)
        Static sNames() As String = New String() {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

        Try
            Call prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", sNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' Only Nummer is ByRef, so a value the helper writes back to it reaches the caller, and
    ''' RecordSchreiben returns that value. All other values are copied in. Zertifikat and Bindungen
    ''' have no parameter here, so this path cannot pass them.
    ''' </summary>
    Public Sub BeauftragteStelleSchreiben( _
	Optional ByRef Nummer As Object = Nothing, _
	Optional ByVal IK As Object = Nothing, _
	Optional ByVal Name As Object = Nothing, _
	Optional ByVal Straße As Object = Nothing, _
    Optional ByVal PLZ As Object = Nothing, _
	Optional ByVal Ort As Object = Nothing, _
	Optional ByVal Telefon As Object = Nothing, _
	Optional ByVal Hinweis As Object = Nothing, _
    Optional ByVal AnsprechPartner As Object = Nothing, _
	Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, _
	Optional ByVal AnsprechpartnerTelefon As Object = Nothing, _
    Optional ByVal AnsprechpartnerFax As Object = Nothing, _
	Optional ByVal AnsprechpartnerVertreter As Object = Nothing, _
	Optional ByVal BeauftragteStelleGruppe As Object = Nothing, _
    Optional ByVal NachrichtenFilter As Object = Nothing, _
	Optional ByVal Verschlüsselung As Object = Nothing)
        ' These are 16 names whose positions must keep matching the arguments. Verschlüsselung
        ' comes directly after NachrichtenFilter here, whereas the read list has Zertifikat and
        ' Bindungen in between.
        Static sNames() As String = New String() {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "BeauftragteStelleGruppe", "NachrichtenFilter", "Verschlüsselung"}

        Try
            Call prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "BeauftragteStelleSchreiben", sNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, BeauftragteStelleGruppe, NachrichtenFilter, Verschlüsselung)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' The helper returns an Integer directly, unlike the Object-typed outputs of
    ''' BeauftragteStelleLesen, which RecordLesen must convert.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            Static sNames() As String = New String() {}

            Try
                Nummer = fnl_(CheckRef, "get_Nummer", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' As the Default property, Feld lets callers index the object directly. For example,
    ''' stelle("IK") reads through get_Feld and stelle("IK") = x writes through put_Feld, with the
    ''' field name passed as text.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            Static sNames() As String = New String() {"sFeldName"}

            Try
                Feld = fnv_vs(CheckRef, "get_Feld", sNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' The setter's name list adds value as a second entry, matching the two arguments
            ' forwarded after it.
            Static sNames() As String = New String() {"sFeldName", "value"}

            Try
                Call prc_vsvv(CheckRef, "put_Feld", sNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and differ only in operation
    ''' string and return type. ObjektEintrag is typed String; the other two are typed Object.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sNames() As String = New String() {}

            Try
                ObjektKennung = fnv_(CheckRef, "get_ObjektKennung", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sNames() As String = New String() {}

            Try
                ObjektEintrag = fns_(CheckRef, "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sNames() As String = New String() {}

            Try
                ObjektKriterien = fnv_(CheckRef, "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' sFelder is optional, and when it is omitted the helper receives Nothing. Objekt below takes
    ''' the same argument in the same way.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        Static sNames() As String = New String() {"sFelder"}

        Try
            RecordSetAusgabe = fnv_vv(CheckRef, "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Sub SchlüsselAbholen()
        Static sNames() As String = New String() {}

        Try
            ' This and the next two key operations pass operation strings spelled with ue and Ue
            ' instead of ü and Ü. These strings differ from the member names, so a search for the
            ' member name will not find them.
            Call prc_(CheckRef, "SchluesselAbholen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub SchlüsselBeantragen()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "SchluesselBeantragen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub CoCoNetSchlüsselÜbernehmen()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "CoCoNetSchluesselUebernehmen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' The array is passed ByRef. If the helper assigns a different array, the caller's variable
    ''' refers to it afterwards.
    ''' </summary>
    Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array)
        Static sNames() As String = New String() {"vDateiInhalt"}

        Try
            Call prc_ray(CheckRef, "ZertifikatSchluesselAusDateiEinlesen", sNames, vDateiInhalt)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' OpenObject and CloseObject only forward. The session id goes through as text, and nothing in
    ''' this class records whether an object is open.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static sNames() As String = New String() {"sSessionId"}

        Try
            Call prc_vs(CheckRef, "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub CloseObject()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects, so the filter, the sort order and the flag can
    ''' each be left out independently. bNoReadFirst is not converted to Boolean here.
    ''' </summary>
    Public Sub OpenRecordSet( _
	Optional ByVal sWhere As Object = Nothing, _
	Optional ByVal sSortedBy As Object = Nothing, _
    Optional ByVal bNoReadFirst As Object = Nothing)
        Static sNames() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            Call prc_vvvvvv(CheckRef, "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub CloseRecordSet()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' This is an indexed property. The setter forwards both sFelder and value, while the getter
    ''' forwards only sFelder. Placing the Set block before Get has no effect on behaviour.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal value As Object)
            Static sNames() As String = New String() {"sFelder", "value"}

            Try
                Call prc_vvvv(CheckRef, "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static sNames() As String = New String() {"sFelder"}

            Try
                RecordSet = fnv_vv(CheckRef, "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static sNames() As String = New String() {"sFelder"}

        Try
            Objekt = fnv_vv(CheckRef, "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Each access calls the helper again, because nothing is cached in this class.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sNames() As String = New String() {}

            Try
                Liste = fnv_(CheckRef, "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Feld is ByRef String here, so the helper can rewrite the field name the caller passed, while
    ''' Where is copied. FelderLesen and RecordSetLesen instead take Felder by value as Object.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Feld", "Where"}

        Try
            FeldLesen = fnv_rsvs(CheckRef, "FeldLesen", sNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Felder", "Where"}

        Try
            FelderLesen = fnv_vvvs(CheckRef, "FelderLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sNames() As String = New String() {"Felder", "Where"}

        Try
            RecordSetLesen = fnv_vvvs(CheckRef, "RecordSetLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' The setter and getter use separate operation strings. The setter's name list holds the
    ''' single entry value for the Integer it forwards.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Set(ByVal value As Integer)
            Static sNames() As String = New String() {"value"}

            Try
                Call prc_vl(CheckRef, "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static sNames() As String = New String() {}

            Try
                AbsolutePosition = fnl_(CheckRef, "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' EOF, RowCount and AbsolutePosition are fetched through the helper on every access. A loop
    ''' such as Do Until EOF ... MoveNext therefore makes one helper call per test and one per move.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sNames() As String = New String() {}

            Try
                EOF = fnb_(CheckRef, "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    Public ReadOnly Property RowCount() As Integer
        Get
            Static sNames() As String = New String() {}

            Try
                RowCount = fnl_(CheckRef, "get_RowCount", sNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The number comes straight from the helper, and nothing in this class stores it.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static sNames() As String = New String() {}

        Try
            NummerZiehen = fnl_(CheckRef, "NummerZiehen", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function
    ''' <summary>
    ''' Edit, AddNew, Update and Delete forward without any order check. For example, nothing here
    ''' stops Update from running without a preceding Edit or AddNew.
    ''' </summary>
    Public Sub Edit()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "Edit", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' nNummer is an optional Object, so it can be left out and the helper then receives Nothing.
    ''' Delete below treats its Nummer the same way.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static sNames() As String = New String() {"nNummer"}

        Try
            Call prc_vv(CheckRef, "AddNew", sNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub Update()
        Static sNames() As String = New String() {}

        Try
            Call prc_(CheckRef, "Update", sNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
        Static sNames() As String = New String() {"Nummer"}

        Try
            Call prc_vv(CheckRef, "Delete", sNames, Nummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is a required Integer. KennungLesen is optional, and all five Move methods forward
    ''' it unchanged, as Nothing when it is omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"nZeilen", "KennungLesen"}

        Try
            Call prc_vlvv(CheckRef, "Move", sNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape and differ only in the
    ''' operation string.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}

        Try
            Call prc_vv(CheckRef, "MoveFirst", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}

        Try
            Call prc_vv(CheckRef, "MoveLast", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}

        Try
            Call prc_vv(CheckRef, "MoveNext", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sNames() As String = New String() {"KennungLesen"}

        Try
            Call prc_vv(CheckRef, "MovePrevious", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' nZeilen is required, and Requery has no optional argument, unlike Move.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        Static sNames() As String = New String() {"nZeilen"}

        Try
            Call prc_vl(CheckRef, "Requery", sNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
    ''' <summary>
    ''' This is a pure pass-through to the base in both directions. IBeauftragteStelle_StringRef
    ''' below reads and writes through it.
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
    ''' This is a pure pass-through to the base in both directions, used by
    ''' IBeauftragteStelle_NoDestroy.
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
    ''' Typed snapshot for .NET callers, hidden from COM. Its field order mirrors the parameters of
    ''' BeauftragteStelleLesen, so slot i of RecordLesen's buffer maps to the i-th field. The last
    ''' four fields stay Object and are copied without conversion.
    ''' </summary>
    <System.Serializable(), System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public Nummer As Integer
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
        Public BeauftragteStelleGruppe As Integer
        Public NachrichtenFilter As Object
        Public Zertifikat As Object
        Public Bindungen As Object
        Public Verschlüsselung As Object
    End Structure

    ''' <summary>
    ''' This is not exposed to COM and is not part of IBeauftragteStelle, so only .NET code can call
    ''' it.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordLesen() As Record
        ' oParams(17) gives 18 slots, indices 0 to 17, one per ByRef parameter of
        ' BeauftragteStelleLesen, each starting as Nothing.
        Dim oParams(17) As Object
        ' Array elements are passed by reference, so whatever the read writes back lands directly
        ' in oParams. Supplying all 18 arguments means no output is discarded.
        BeauftragteStelleLesen( _
        oParams(0), oParams(1), oParams(2), oParams(3), oParams(4), _
        oParams(5), oParams(6), oParams(7), oParams(8), oParams(9), _
        oParams(10), oParams(11), oParams(12), oParams(13), oParams(14), _
        oParams(15), oParams(16), oParams(17))
        ' Convert.ToInt32 turns Nothing into 0, and Convert.ToString turns Nothing into an empty
        ' string, so a missing IK yields "" and a missing Nummer yields 0. A DBNull in Nummer or
        ' BeauftragteStelleGruppe throws InvalidCastException, and a string such as "42" parses to
        ' 42.
        RecordLesen = New Record With { _
           .Nummer = Convert.ToInt32(oParams(0)), _
           .IK = Convert.ToString(oParams(1)), _
           .Name = Convert.ToString(oParams(2)), _
           .Straße = Convert.ToString(oParams(3)), _
           .PLZ = Convert.ToString(oParams(4)), _
           .Ort = Convert.ToString(oParams(5)), _
           .Telefon = Convert.ToString(oParams(6)), _
           .Hinweis = Convert.ToString(oParams(7)), _
           .AnsprechPartner = Convert.ToString(oParams(8)), _
           .AnsprechpartnerDirektruf = Convert.ToString(oParams(9)), _
           .AnsprechpartnerTelefon = Convert.ToString(oParams(10)), _
           .AnsprechpartnerFax = Convert.ToString(oParams(11)), _
           .AnsprechpartnerVertreter = Convert.ToString(oParams(12)), _
           .BeauftragteStelleGruppe = Convert.ToInt32(oParams(13)), _
           .NachrichtenFilter = oParams(14), _
           .Zertifikat = oParams(15), _
           .Bindungen = oParams(16), _
           .Verschlüsselung = oParams(17)}
    End Function

    ''' <summary>
    ''' This writes a Record and returns the number the write passes back through Nummer, so the
    ''' caller gets that number without a second read.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As Record) As Integer
        ' r is a ByVal copy, so its own Nummer never changes. Boxing the value into the local
        ' oNummer gives the ByRef parameter a variable whose new content can be read after the
        ' call.
        Dim oNummer As Object = r.Nummer
        ' Zertifikat and Bindungen from r are not passed, so they do not reach the write. Unset
        ' String fields of a fresh Record are Nothing and arrive the same as omitted arguments.
        BeauftragteStelleSchreiben( _
        oNummer, r.IK, r.Name, r.Straße, _
        r.PLZ, r.Ort, r.Telefon, r.Hinweis, _
        r.AnsprechPartner, r.AnsprechpartnerDirektruf, r.AnsprechpartnerTelefon, r.AnsprechpartnerFax, _
        r.AnsprechpartnerVertreter, r.BeauftragteStelleGruppe, r.NachrichtenFilter, r.Verschlüsselung)
        ' If the helper leaves oNummer untouched, the result is r.Nummer itself, so 7 in gives 7
        ' out. If the helper sets oNummer to Nothing, the result is 0.
        RecordSchreiben = Convert.ToInt32(oNummer)
    End Function


    ''' <summary>
    ''' Each IBeauftragteStelle_ member is a private explicit implementation that calls the matching
    ''' public member. COM calls through the default interface therefore get the same forwarding and
    ''' exception translation as direct .NET calls.
    ''' </summary>
    Private Function IBeauftragteStelle_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IBeauftragteStelle.Export
        Return Export(isStruktur)
    End Function

    Private Sub IBeauftragteStelle_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IBeauftragteStelle.Import
        Call Import(vVorgabe, vDummy)
    End Sub

    Private Function IBeauftragteStelle_ObjektLeseFelder() As Object Implements IBeauftragteStelle.ObjektLeseFelder
        Return ObjektLeseFelder()
    End Function

    Private Function IBeauftragteStelle_ObjektSchreibFelder() As Object Implements IBeauftragteStelle.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function IBeauftragteStelle_ObjektIdentifikationsFelder() As Object Implements IBeauftragteStelle.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    Private Sub IBeauftragteStelle_ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IBeauftragteStelle.ModifikationsNachweisLesen
        Call ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
    End Sub

    ''' <summary>
    ''' The interface property reads the public property on each access, which calls the helper
    ''' again.
    ''' </summary>
    Private ReadOnly Property IBeauftragteStelle_Nummer() As Integer Implements IBeauftragteStelle.Nummer
        Get
            Return Nummer
        End Get
    End Property

    ''' <summary>
    ''' Both accessors go through the public Feld, so put_Feld and get_Feld are reached the same way
    ''' as from .NET.
    ''' </summary>
    Private Property IBeauftragteStelle_Feld(ByVal sFeldName As String) As Object Implements IBeauftragteStelle.Feld
        Get
            Return Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IBeauftragteStelle_ObjektKennung() As Object Implements IBeauftragteStelle.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IBeauftragteStelle_ObjektEintrag() As String Implements IBeauftragteStelle.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IBeauftragteStelle_ObjektKriterien() As Object Implements IBeauftragteStelle.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function IBeauftragteStelle_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IBeauftragteStelle.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub IBeauftragteStelle_SchlüsselAbholen() Implements IBeauftragteStelle.SchlüsselAbholen
        Call SchlüsselAbholen()
    End Sub

    Private Sub IBeauftragteStelle_SchlüsselBeantragen() Implements IBeauftragteStelle.SchlüsselBeantragen
        Call SchlüsselBeantragen()
    End Sub

    Private Sub IBeauftragteStelle_CoCoNetSchlüsselÜbernehmen() Implements IBeauftragteStelle.CoCoNetSchlüsselÜbernehmen
        Call CoCoNetSchlüsselÜbernehmen()
    End Sub

    ''' <summary>
    ''' vDateiInhalt stays ByRef through both layers, so a replacement array reaches the COM caller.
    ''' </summary>
    Private Sub IBeauftragteStelle_ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array) Implements IBeauftragteStelle.ZertifikatSchlüsselAusDateiEinlesen
        Call ZertifikatSchlüsselAusDateiEinlesen(vDateiInhalt)
    End Sub

    Private Sub IBeauftragteStelle_OpenObject(ByVal sSessionId As String) Implements IBeauftragteStelle.OpenObject
        Call OpenObject(sSessionId)
    End Sub

    Private Sub IBeauftragteStelle_CloseObject() Implements IBeauftragteStelle.CloseObject
        Call CloseObject()
    End Sub

    Private Sub IBeauftragteStelle_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IBeauftragteStelle.OpenRecordSet
        Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IBeauftragteStelle_CloseRecordSet() Implements IBeauftragteStelle.CloseRecordSet
        Call CloseRecordSet()
    End Sub

    ''' <summary>
    ''' Both accessors hand sFelder through to the public indexed property unchanged.
    ''' </summary>
    Private Property IBeauftragteStelle_RecordSet(ByVal sFelder As Object) As Object Implements IBeauftragteStelle.RecordSet
        Set(ByVal value As Object)
            RecordSet(sFelder) = value
        End Set
        Get
            Return RecordSet(sFelder)
        End Get
    End Property

    Private Function IBeauftragteStelle_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IBeauftragteStelle.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property IBeauftragteStelle_Liste() As Object Implements IBeauftragteStelle.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld stays ByRef through both layers, so a rewritten field name reaches the original caller.
    ''' </summary>
    Private Function IBeauftragteStelle_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IBeauftragteStelle.FeldLesen
        Return FeldLesen(Feld, Where)
    End Function

    Private Function IBeauftragteStelle_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBeauftragteStelle.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function IBeauftragteStelle_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBeauftragteStelle.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property IBeauftragteStelle_AbsolutePosition() As Integer Implements IBeauftragteStelle.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IBeauftragteStelle_EOF() As Boolean Implements IBeauftragteStelle.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property IBeauftragteStelle_RowCount() As Integer Implements IBeauftragteStelle.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private Function IBeauftragteStelle_NummerZiehen() As Integer Implements IBeauftragteStelle.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub IBeauftragteStelle_Edit() Implements IBeauftragteStelle.Edit
        Call Edit()
    End Sub

    Private Sub IBeauftragteStelle_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IBeauftragteStelle.AddNew
        Call AddNew(nNummer)
    End Sub

    Private Sub IBeauftragteStelle_Update() Implements IBeauftragteStelle.Update
        Call Update()
    End Sub

    Private Sub IBeauftragteStelle_Delete(Optional ByVal Nummer As Object = Nothing) Implements IBeauftragteStelle.Delete
        Call Delete(Nummer)
    End Sub

    Private Sub IBeauftragteStelle_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IBeauftragteStelle.Move
        Call Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IBeauftragteStelle_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IBeauftragteStelle.MoveFirst
        Call MoveFirst(KennungLesen)
    End Sub

    Private Sub IBeauftragteStelle_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IBeauftragteStelle.MoveLast
        Call MoveLast(KennungLesen)
    End Sub

    Private Sub IBeauftragteStelle_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IBeauftragteStelle.MoveNext
        Call MoveNext(KennungLesen)
    End Sub

    Private Sub IBeauftragteStelle_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IBeauftragteStelle.MovePrevious
        Call MovePrevious(KennungLesen)
    End Sub

    Private Sub IBeauftragteStelle_Requery(ByVal nZeilen As Integer) Implements IBeauftragteStelle.Requery
        Call Requery(nZeilen)
    End Sub

    ''' <summary>
    ''' This forwards to the overriding StringRef above, which in turn forwards to the base.
    ''' </summary>
    Private Property IBeauftragteStelle_StringRef() As String Implements IBeauftragteStelle.StringRef
        Get
            Return StringRef
        End Get
        Set(ByVal value As String)
            StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' This is the same two-step pass-through as StringRef, ending at the base NoDestroy.
    ''' </summary>
    Private Property IBeauftragteStelle_NoDestroy() As Boolean Implements IBeauftragteStelle.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(ByVal value As Boolean)
            NoDestroy = value
        End Set
    End Property

End Class
