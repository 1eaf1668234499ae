Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports vbbox
Imports vbaddon

''' <summary>
''' ClassInterfaceType.None plus ComDefaultInterface means COM clients reach this class only through
''' ISchluesselVerzeichnis. Public members outside that interface are not callable from COM. The
''' Guid and ProgId identify the registered class; changing either breaks clients that create it by
''' the old values.
''' </summary>
<ComVisible(True)>
<Guid("95572F64-BE4B-52DB-A6DD-097FBFFC0E03")>
<ProgId("PriteRia.SchluesselVerzeichnis")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(ISchluesselVerzeichnis))>
Public NotInheritable Class SchluesselVerzeichnis
    Inherits PCSObject
    Implements ISchluesselVerzeichnis
    ''' <summary>
    ''' This is in the IDL:module/interface:version repository id form and is what getId reports for
    ''' this proxy.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/SchluesselVerzeichnis:1.0"
    ''' <summary>
    ''' Returned by ClassName. It is kept apart from the ProgId and the type id, so changing one
    ''' does not change the others.
    ''' </summary>
    Const _sClassName As String = "SchluesselVerzeichnis"

    ''' <summary>
    ''' getId and ClassName return only constants and make no remote call.
    ''' </summary>
    Public Overrides Function getId() As String
        ' Because getId overrides a member of PCSObject, base-class code that holds this object as
        ' a PCSObject and asks for its id gets this constant too.
        getId = sTypeId
    End Function


    ''' <summary>
    ''' ClassName is Protected, so only PCSObject's code and this class can read it. Base code that
    ''' calls ClassName gets the value below instead of its own.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    ''' <summary>
    ''' Export returns the Object from the helper unchanged. When isStruktur is omitted, Nothing is
    ''' forwarded in its place, so the call looks the same either way.
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
        ' A Static local in an instance member exists once per instance and is initialised only on
        ' first use. The same array goes out on every call, so changing its contents affects later
        ' calls.
        Static asParameterNames() As String = {"isStruktur"}

        ' Only PCSVBException is turned into a COMException. Any other exception from the helper
        ' or from CheckRef passes through unchanged.
        Try
            ' CheckRef is the first argument, so it is evaluated on every call before the helper
            ' runs. If it throws, no remote call is made.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", asParameterNames, isStruktur)
        Catch ex As PCSVBException
            ' The HRESULT is the base -2146828288 (&H800A0000) plus the server's error number, so
            ' error 5 reaches the COM client as -2146828283 (&H800A0005). Every member here builds
            ' it the same way; keep the base identical everywhere so clients see consistent codes.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' vVorgabe has no default, so callers must supply it. Because it is an Object, it still
    ''' accepts Nothing. Only vDummy may be left out.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing)
        ' The names go to the helper next to the values and must stay in the same order as the
        ' arguments after them.
        Static asParameterNames() As String = {"vVorgabe", "vDummy"}

        Try
            ' The remote operation is called "_Import", not "Import". This string, not the .NET
            ' method name, decides which server operation runs, so renaming the method does not
            ' rename the call.
            Call ClntOrbHelper.prc_vvvv(CheckRef, "_Import", asParameterNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            ' Every handler in this class builds the new COMException from the description and
            ' number only. The PCSVBException is not set as its InnerException, so its stack trace
            ' does not reach the caller.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The three Objekt...Felder functions differ only in the remote operation name. Each returns
    ''' the helper's Object as it is. The ...Anzahl functions further down are separate remote
    ''' calls.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object
        ' A member without arguments still passes an empty array, not Nothing.
        Static asParameterNames() As String = {}

        Try
            ' fnv_ has nothing after the underscore, which matches the empty name array: no
            ' arguments, no suffix letters. An Object result is returned.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object
        Static asParameterNames() As String = {}

        Try
            ' By the same base, server error 13 reaches the caller here as -2146828275, which is
            ' &H800A000D.
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object
        Static asParameterNames() As String = {}

        Try
            ' This class keeps no copy of any result. Repeated reads of the same member build a
            ' new request from CheckRef and the operation string each time.
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' All seven parameters are ByRef so the call can hand values back into the caller's variables.
    ''' RecordLesen depends on this to fill its array.
    ''' </summary>
    Public Sub SchlüsselVerzeichnisLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef nSchlüsselPosition As Object = Nothing, Optional ByRef nSchlüsselLänge As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bWerteErhalten As Object = Nothing, Optional ByRef vSchlüsselWerte As Object = Nothing)
        ' nNummer appears in this list. The name list of SchlüsselVerzeichnisSchreiben has no
        ' nNummer and starts at sKennung instead, so the two lists are not interchangeable.
        Static asParameterNames() As String = {"nNummer", "sKennung", "nSchlüsselPosition", "nSchlüsselLänge", "sBezeichnung", "bWerteErhalten", "vSchlüsselWerte"}

        Try
            ' The remote names spell umlauts as "ue" and "ae" ("SchluesselVerzeichnisLesen"),
            ' while the .NET names keep "ü" and "ä". The string must match the server's spelling,
            ' not the method name.
            ClntOrbHelper.prc_rvrvrvrvrvrvrv(CheckRef, "SchluesselVerzeichnisLesen", asParameterNames, nNummer, sKennung, nSchlüsselPosition, nSchlüsselLänge, sBezeichnung, bWerteErhalten, vSchlüsselWerte)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' One remote call fills all four ByRef variables. The read-only properties of the same names
    ''' below each make their own call, so reading all four through them takes four round trips.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing)
        Static asParameterNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

        Try
            ' Four arguments give eight suffix letters. Each pair starts with r because each
            ' parameter is ByRef, so the helper can write back into the caller's variables.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", asParameterNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the read method, every parameter is ByVal. Nothing the server does here can change
    ''' the caller's variables.
    ''' </summary>
    Public Sub SchlüsselVerzeichnisSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal nSchlüsselPosition As Object = Nothing, Optional ByVal nSchlüsselLänge As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal bWerteErhalten As Object = Nothing, Optional ByVal vSchlüsselWerte As Object = Nothing)
        ' This list has six names, the read list seven. Adding or removing a name here means
        ' changing the helper call, the parameter list and RecordSchreiben together.
        Static asParameterNames() As String = {"sKennung", "nSchlüsselPosition", "nSchlüsselLänge", "sBezeichnung", "bWerteErhalten", "vSchlüsselWerte"}

        Try
            ' Every helper call here has two suffix letters per argument after the underscore; six
            ' arguments give twelve. The helper must change if the argument count changes.
            ClntOrbHelper.prc_vvvvvvvvvvvv(CheckRef, "SchluesselVerzeichnisSchreiben", asParameterNames, sKennung, nSchlüsselPosition, nSchlüsselLänge, sBezeichnung, bWerteErhalten, vSchlüsselWerte)
        Catch ex As PCSVBException
            ' Server error 1000 reaches the caller here as -2146827288, which is &H800A03E8.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Nummer has only a getter. A number is set only through AddNew, not through a put_ call.
    ''' </summary>
    Public ReadOnly Property Nummer() As Integer
        Get
            ' A Static local in a property accessor is still kept per instance. In properties with
            ' both Get and Set, the getter's array and the setter's array are separate, even
            ' though they share a name.
            Static asParameterNames() As String = {}
            Try
                ' fnl_ is the helper this class uses for every remote Integer result. With Option
                ' Strict Off the assignment compiles even when the types differ, and any
                ' conversion happens at run time. A failed conversion raises InvalidCastException,
                ' which the PCSVBException handler does not catch.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property ZeitHinzugefügt() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' The accessor names follow a get_/put_ prefix and the same ue/ae spelling, for
                ' example "get_ZeitHinzugefuegt" for ZeitHinzugefügt.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", asParameterNames)
            Catch ex As PCSVBException
                ' A server error number of 0 becomes exactly the base, -2146828288 (&H800A0000).
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property BenutzerHinzugefügt() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' BenutzerHinzugefügt uses fns_, the helper behind every remote String result in
                ' this class. Its remote name again spells ü as "ue".
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property ZeitModifiziert() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' ZeitModifiziert has no umlaut, so after the get_ prefix the remote name is the
                ' same as the .NET name.
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property BenutzerModifiziert() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' The value arrives as a String and this class does not parse it. Any format it
                ' carries is whatever the server sends.
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public Property Kennung() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' Reading and writing Kennung are two separate operations, get_Kennung and
                ' put_Kennung. The setter does not read the stored value back.
                Kennung = ClntOrbHelper.fns_(CheckRef, "get_Kennung", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            ' The name sent is the string "value", not the VB identifier Value. The helper only
            ' sees this string.
            Static asParameterNames() As String = {"value"}
            Try
                ' In this file the second letter of each suffix pair follows the declared type of
                ' the argument: s for String, l for Integer, b for Boolean, f for Single, v for
                ' Object. Changing a property's type means changing the helper name to match.
                Call ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property SchlüsselPosition() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' On this side Integer is 32 bits, so values run from -2147483648 to 2147483647,
                ' whatever range the server uses.
                SchlüsselPosition = ClntOrbHelper.fnl_(CheckRef, "get_SchluesselPosition", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asParameterNames() As String = {"value"}
            Try
                ' The Integer setters call prc_vl and the String setters prc_vs. The setter's
                ' helper and the getter's helper must change together if the type changes.
                Call ClntOrbHelper.prc_vl(CheckRef, "put_SchluesselPosition", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property SchlüsselLänge() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' Same rule: "Laenge" on the wire, "Länge" in .NET.
                SchlüsselLänge = ClntOrbHelper.fnl_(CheckRef, "get_SchluesselLaenge", asParameterNames)
            Catch ex As PCSVBException
                ' Server error 3021 reaches the caller here as -2146825267, which is &H800A0BCD.
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asParameterNames() As String = {"value"}
            Try
                ' The setter spells the name with "ae", like the getter. If the server name
                ' changes, both strings must change together.
                Call ClntOrbHelper.prc_vl(CheckRef, "put_SchluesselLaenge", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property Bezeichnung() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' Bezeichnung is read as a String through fns_. Like every getter, it takes no
                ' arguments and sends the empty name array.
                Bezeichnung = ClntOrbHelper.fns_(CheckRef, "get_Bezeichnung", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As String)
            Static asParameterNames() As String = {"value"}
            Try
                ' The String Value goes out under the parameter name "value", the same name every
                ' setter in this class uses.
                Call ClntOrbHelper.prc_vs(CheckRef, "put_Bezeichnung", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property WerteErhalten() As Boolean
        Get
            Static asParameterNames() As String = {}
            Try
                ' fnb_ is the helper behind every remote Boolean result in this class:
                ' WerteErhalten, BOF, EOF, LockEdits and Restartable.
                WerteErhalten = ClntOrbHelper.fnb_(CheckRef, "get_WerteErhalten", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Boolean)
            Static asParameterNames() As String = {"value"}
            Try
                ' Under Option Strict Off, a number assigned to this property is converted to
                ' Boolean before the call. Any nonzero number becomes True.
                Call ClntOrbHelper.prc_vb(CheckRef, "put_WerteErhalten", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Property SchlüsselWerte() As Object
        Get
            Static asParameterNames() As String = {}
            Try
                ' SchlüsselWerte is an Object in both directions, so arrays and other values pass
                ' through without conversion. The getter returns whatever the server sends.
                SchlüsselWerte = ClntOrbHelper.fnv_(CheckRef, "get_SchluesselWerte", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            Static asParameterNames() As String = {"value"}
            Try
                ' prc_vv forwards the Object as it is. Nothing is forwarded like any other value.
                Call ClntOrbHelper.prc_vv(CheckRef, "put_SchluesselWerte", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As the Default property, obj("Name") reads or writes a field by name. An unknown name is
    ''' left for the server to report, and its error arrives as a COMException.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
        Get
            ' Feld is declared Default, so obj("X") and obj.Feld("X") compile to the same getter.
            ' Both send "X" as sFeldName to get_Feld.
            Static asParameterNames() As String = {"sFeldName"}
            Try
                ' fnv_vs returns an Object and takes one ByVal String, the field name.
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", asParameterNames, sFeldName)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' sFeldName comes before value in both the names and the arguments. The two lists must
            ' stay aligned.
            Static asParameterNames() As String = {"sFeldName", "value"}
            Try
                ' The assignment obj("X") = 5 ends here: "X" and 5 are sent in that order, under
                ' the names sFeldName and value.
                Call ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", asParameterNames, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static asParameterNames() As String = {}
            Try
                ' ObjektKennung returns an Object and ObjektEintrag a String. Each uses the helper
                ' that matches its declared type.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' ObjektEintrag is read-only, so no put_ operation exists for it in this class.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static asParameterNames() As String = {}
            Try
                ' ObjektKriterien returns the helper's Object unchanged. The caller must find out
                ' its actual type at run time.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' sFelder is Object and optional. Whatever the caller passes, including Nothing, is forwarded
    ''' without checks.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
        ' Despite the s in its name, sFelder is typed Object. That is why the helper call ends in
        ' vv and not vs.
        Static asParameterNames() As String = {"sFelder"}

        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", asParameterNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Sub OpenObject(ByVal sSessionId As String)
        Static asParameterNames() As String = {"sSessionId"}

        Try
            ' This class does not store the session id. Each OpenObject call sends whatever string
            ' the caller passes.
            Call ClntOrbHelper.prc_vs(CheckRef, "OpenObject", asParameterNames, sSessionId)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub CloseObject()
        Static asParameterNames() As String = {}

        Try
            ' prc_ with the empty name array is the form used by every argument-less Sub here:
            ' CloseObject, CloseRecordSet, Edit, Update and Delete.
            Call ClntOrbHelper.prc_(CheckRef, "CloseObject", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are Object, so callers may omit any of them. No type check happens
    ''' before the call.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        ' Three Object arguments give the six-letter suffix vvvvvv. The three names must stay in
        ' the order sWhere, sSortedBy, bNoReadFirst.
        Static asParameterNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ' An omitted Optional Object argument arrives as Nothing and is still forwarded by its
            ' position. The server, not this proxy, decides what an absent sWhere, sSortedBy or
            ' bNoReadFirst means.
            Call ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", asParameterNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub CloseRecordSet()
        Static asParameterNames() As String = {}

        Try
            ' CloseRecordSet takes no arguments. Nothing in this class tracks whether a record set
            ' is open, so the server's reply decides the outcome.
            Call ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Function ObjektLeseFelderAnzahl() As Integer
        Static asParameterNames() As String = {}

        Try
            ' ObjektLeseFelderAnzahl is a separate remote call from ObjektLeseFelder. The count
            ' and the array come from two different requests.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer
        Static asParameterNames() As String = {}

        Try
            ' The count comes back as an Integer through fnl_. Like the other count, it is not
            ' checked against the length of the array from ObjektSchreibFelder.
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' This property takes an argument, so from VB it reads as RecordSet(sFelder). Getter and
    ''' setter send the same sFelder.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            ' RecordSet is an indexed property. The getter sends one name, sFelder, and the setter
            ' adds value after it.
            Static asParameterNames() As String = {"sFelder"}

            Try
                ' fnv_vv takes one ByVal Object index and returns an Object, the same shape as
                ' Export and RecordSetAusgabe.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", asParameterNames, sFelder)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Object)
            ' As in Feld, the index argument sFelder goes first, then the assigned value.
            Static asParameterNames() As String = {"sFelder", "value"}

            Try
                ' Both sFelder and Value are Objects, so this call uses prc_vvvv. If the index
                ' were typed String, the helper would change to prc_vsvv, as in Feld.
                Call ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", asParameterNames, sFelder, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        Static asParameterNames() As String = {"sFelder"}

        Try
            ' Objekt and RecordSetAusgabe have the same shape: one optional Object sFelder and an
            ' Object result. Only the operation string differs.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", asParameterNames, sFelder)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public ReadOnly Property Liste() As Object
        Get
            Static asParameterNames() As String = {}
            Try
                ' Liste takes no argument and has no setter. Each read is a new remote call.
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Inside this function the parameter Feld hides the Default property Feld, so Feld here always
    ''' means the caller's string.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static asParameterNames() As String = {"Feld", "Where"}

        Try
            ' Feld is passed ByRef and called with an "r" suffix, so the caller's string may be
            ' replaced when the call returns.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", asParameterNames, Feld, Where)
        Catch ex As PCSVBException
            ' Where is passed ByVal as a String. Only Feld can come back changed.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static asParameterNames() As String = {"Felder", "Where"}

        Try
            ' fnv_vvvs returns an Object and takes Felder as Object (vv) and Where as String (vs),
            ' in that order.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", asParameterNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static asParameterNames() As String = {"Felder", "Where"}

        Try
            ' RecordSetLesen sends the same two arguments as FelderLesen. Only the operation name
            ' differs, so the two can return different shapes.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", asParameterNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Property AbsolutePosition() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' AbsolutePosition is read and written through separate remote operations. This
                ' class holds no position of its own.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static asParameterNames() As String = {"value"}
            Try
                ' The new position goes to the server as it is. This class does not check it
                ' against Count or RowCount.
                Call ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property BOF() As Boolean
        Get
            Static asParameterNames() As String = {}
            Try
                ' Each read of BOF or EOF is a remote call. A loop such as Do Until EOF … MoveNext
                ' makes two calls per row: one for the test and one for the move.
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' Count and RowCount use different operation names, get_Count and get_RowCount,
                ' even though both return an Integer.
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property EOF() As Boolean
        Get
            Static asParameterNames() As String = {}
            Try
                ' EOF uses fnb_ just as BOF does. Each read reflects only the server's state at
                ' the moment of the call.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static asParameterNames() As String = {}
            Try
                ' LockEdits has only a getter here, so COM and .NET callers can read it but cannot
                ' set it.
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property NameEnvironment() As String
        Get
            Static asParameterNames() As String = {}
            Try
                ' NameEnvironment, NameConnection and NameRecordSet are read-only strings, each
                ' from its own remote call.
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property NameConnection() As String
        Get
            Static asParameterNames() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property NameRecordSet() As String
        Get
            Static asParameterNames() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' A Single is sent through the "f" helper variant. Range checks, if any, happen on the server.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Static asParameterNames() As String = {}
            Try
                ' fnf_ returns a Single, which keeps about seven significant digits. A value such
                ' as 33.333333 can read back as about 33.333332.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal Value As Single)
            Static asParameterNames() As String = {"value"}
            Try
                ' prc_vf sends the Single as it is. Widening a Double to Single happens at the
                ' caller, before this call.
                Call ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", asParameterNames, Value)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    Public ReadOnly Property Restartable() As Boolean
        Get
            Static asParameterNames() As String = {}
            Try
                ' Restartable is read through fnb_ like the other Boolean flags.
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public ReadOnly Property RowCount() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' RowCount returns an Integer through fnl_ and is a separate call from Count.
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    ''' <summary>
    ''' Updatable is an Integer, not a Boolean like LockEdits or Restartable. Callers comparing it
    ''' with True get VB's True value of -1.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Static asParameterNames() As String = {}
            Try
                ' Updatable goes through fnl_, the Integer helper, and not fnb_ like LockEdits.
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", asParameterNames)
            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get

    End Property

    Public Function NummerZiehen() As Integer
        Static asParameterNames() As String = {}

        Try
            ' NummerZiehen returns an Integer from its own remote call. AddNew takes nNummer as an
            ' Object, so passing this result to AddNew boxes it.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    Public Sub Edit()
        Static asParameterNames() As String = {}

        Try
            ' Edit, Update and Delete send no arguments, and this class keeps no record state.
            ' Each one only names its remote operation.
            Call ClntOrbHelper.prc_(CheckRef, "Edit", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nNummer is optional, and Nothing is forwarded when it is omitted.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        Static asParameterNames() As String = {"nNummer"}

        Try
            ' AddNew uses prc_vv: one ByVal Object argument, so Nothing and numbers are both
            ' forwarded without conversion.
            Call ClntOrbHelper.prc_vv(CheckRef, "AddNew", asParameterNames, nNummer)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Update()
        Static asParameterNames() As String = {}

        Try
            ' Update uses the same argument-less prc_ form as Edit and Delete.
            Call ClntOrbHelper.prc_(CheckRef, "Update", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Delete()
        Static asParameterNames() As String = {}

        Try
            ' Delete sends no record key. The server decides which record is removed.
            Call ClntOrbHelper.prc_(CheckRef, "Delete", asParameterNames)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is a typed Integer. KennungLesen stays Object and may be omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        Static asParameterNames() As String = {"nZeilen", "KennungLesen"}

        Try
            ' Move is the only Move method with a required argument. nZeilen is an Integer and
            ' goes out as vl, KennungLesen as vv.
            Call ClntOrbHelper.prc_vlvv(CheckRef, "Move", asParameterNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static asParameterNames() As String = {"KennungLesen"}

        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious have the same body and differ only in
            ' the operation string. An omitted KennungLesen is sent as Nothing.
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", asParameterNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static asParameterNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveLast", asParameterNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static asParameterNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MoveNext", asParameterNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static asParameterNames() As String = {"KennungLesen"}

        Try
            Call ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", asParameterNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    Public Sub Requery(ByVal nZeilen As Integer)
        Static asParameterNames() As String = {"nZeilen"}

        Try
            ' Requery's nZeilen is required and typed Integer, so it goes out as vl, like the
            ' first argument of Move.
            Call ClntOrbHelper.prc_vl(CheckRef, "Requery", asParameterNames, nZeilen)
        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' These overrides only forward to the base, so that ISchluesselVerzeichnis can implement
    ''' StringRef and NoDestroy through members of this class.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            ' MyBase calls PCSObject's implementation directly. Because this class is
            ' NotInheritable, this override is the last one in the chain.
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    Public Overrides Property NoDestroy() As Boolean
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            ' The setter passes the value straight to the base. This class adds no check and does
            ' not store it anywhere else.
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Field order matches the argument order of SchlüsselVerzeichnisLesen, which RecordLesen fills
    ''' by position.
    ''' </summary>
    <System.Serializable()>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' The typed fields are what RecordLesen converts to. Only vSchlüsselWerte stays Object,
        ''' because no conversion is applied to it.
        ''' </summary>
        Public nNummer As Integer
        Public sKennung As String
        Public nSchlüsselPosition As Integer
        Public nSchlüsselLänge As Integer
        Public sBezeichnung As String
        Public bWerteErhalten As Boolean
        Public vSchlüsselWerte As Object
    End Structure
    ''' <summary>
    ''' Record and the two Record methods are hidden from COM. Only .NET callers see them, and they
    ''' add no remote operations of their own.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' oData(6) declares upper bound 6, so there are seven slots, 0 to 6, one for each ByRef
        ' argument in order.
        Dim oData(6) As Object
        ' Each oData(i) is an array element passed ByRef, so the call writes straight into the
        ' array, and elements start out as Nothing. The conversions that follow work like this:
        ' Convert.ToInt32 turns the string "12" into 12, throws FormatException for "abc" and
        ' throws OverflowException above 2147483647. Convert.ToBoolean accepts the strings "True"
        ' and "False" but throws FormatException for "1".
        SchlüsselVerzeichnisLesen(oData(0), oData(1), oData(2), oData(3), oData(4), oData(5), oData(6))
        ' Convert turns Nothing into 0, "" or False, so a slot left empty gives a default value
        ' instead of an error. DBNull in a number or Boolean slot throws InvalidCastException. A
        ' Double is rounded to even, so 2.5 becomes 2 and 3.5 becomes 4. vSchlüsselWerte is stored
        ' as it came, without conversion.
        Return New Record() With {.nNummer = Convert.ToInt32(oData(0)), .sKennung = Convert.ToString(oData(1)), .nSchlüsselPosition = Convert.ToInt32(oData(2)), .nSchlüsselLänge = Convert.ToInt32(oData(3)), .sBezeichnung = Convert.ToString(oData(4)), .bWerteErhalten = Convert.ToBoolean(oData(5)), .vSchlüsselWerte = oData(6)}
    End Function
    ''' <summary>
    ''' r is a copy of the caller's structure. vSchlüsselWerte holds an Object reference, so the
    ''' copy still points to the same object as the caller's Record. The typed fields reach the
    ''' Object parameters boxed, so Integer and Boolean values are sent as such, not as strings.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)
        ' The other fields are widened to Object when passed ByVal. Passing them this way or
        ' through a local gives the callee the same values.
        Dim sKennung As Object = r.sKennung
        ' Record.nNummer is not sent, because SchlüsselVerzeichnisSchreiben has no number
        ' parameter. A Record read and written back leaves the number as the server has it.
        SchlüsselVerzeichnisSchreiben(sKennung, r.nSchlüsselPosition, r.nSchlüsselLänge, r.sBezeichnung, r.bWerteErhalten, r.vSchlüsselWerte)
    End Sub

    ''' <summary>
    ''' Each interface member only forwards to the public member of the same name. Error translation
    ''' and the remote call therefore live in one place, and COM and .NET callers take the same
    ''' path.
    ''' </summary>
    Private Function ISchluesselVerzeichnis_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements ISchluesselVerzeichnis.Export
        ' These private members can be reached only through an ISchluesselVerzeichnis reference.
        ' Inside the class, the plain name resolves to the public member.
        Return Export(isStruktur)
    End Function

    Private Sub ISchluesselVerzeichnis_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements ISchluesselVerzeichnis.Import
        ' Parameters without ByVal or ByRef are ByVal in VB.NET, which matches the public Import.
        Import(vVorgabe, vDummy)
    End Sub

    Private Function ISchluesselVerzeichnis_ObjektLeseFelder() As Object Implements ISchluesselVerzeichnis.ObjektLeseFelder
        ' The result of the public member is returned unchanged, and so is any COMException it
        ' raises.
        Return ObjektLeseFelder()
    End Function

    Private Function ISchluesselVerzeichnis_ObjektSchreibFelder() As Object Implements ISchluesselVerzeichnis.ObjektSchreibFelder
        Return ObjektSchreibFelder()
    End Function

    Private Function ISchluesselVerzeichnis_ObjektIdentifikationsFelder() As Object Implements ISchluesselVerzeichnis.ObjektIdentifikationsFelder
        Return ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' Parameters stay ByRef here too, so values the server returns reach the COM caller's
    ''' variables.
    ''' </summary>
    Private Sub ISchluesselVerzeichnis_SchlüsselVerzeichnisLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef nSchlüsselPosition As Object = Nothing, Optional ByRef nSchlüsselLänge As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef bWerteErhalten As Object = Nothing, Optional ByRef vSchlüsselWerte As Object = Nothing) Implements ISchluesselVerzeichnis.SchlüsselVerzeichnisLesen
        ' Each ByRef argument passes on the COM caller's own variable, so the helper's write-back
        ' reaches it with no copy in between.
        SchlüsselVerzeichnisLesen(nNummer, sKennung, nSchlüsselPosition, nSchlüsselLänge, sBezeichnung, bWerteErhalten, vSchlüsselWerte)
    End Sub

    Private Sub ISchluesselVerzeichnis_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements ISchluesselVerzeichnis.ModifikationsNachweisLesen
        ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub

    Private Sub ISchluesselVerzeichnis_SchlüsselVerzeichnisSchreiben(Optional sKennung As Object = Nothing, Optional nSchlüsselPosition As Object = Nothing, Optional nSchlüsselLänge As Object = Nothing, Optional sBezeichnung As Object = Nothing, Optional bWerteErhalten As Object = Nothing, Optional vSchlüsselWerte As Object = Nothing) Implements ISchluesselVerzeichnis.SchlüsselVerzeichnisSchreiben
        ' These parameters are ByVal by default, like the public method, so nothing here writes
        ' back to the COM caller.
        SchlüsselVerzeichnisSchreiben(sKennung, nSchlüsselPosition, nSchlüsselLänge, sBezeichnung, bWerteErhalten, vSchlüsselWerte)
    End Sub

    Private ReadOnly Property ISchluesselVerzeichnis_Nummer As Integer Implements ISchluesselVerzeichnis.Nummer
        Get
            ' Nummer stays read-only in the interface too, so a COM client has no put_Nummer path
            ' through this class.
            Return Nummer
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_ZeitHinzugefügt As String Implements ISchluesselVerzeichnis.ZeitHinzugefügt
        Get
            Return ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_BenutzerHinzugefügt As String Implements ISchluesselVerzeichnis.BenutzerHinzugefügt
        Get
            Return BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_ZeitModifiziert As String Implements ISchluesselVerzeichnis.ZeitModifiziert
        Get
            Return ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_BenutzerModifiziert As String Implements ISchluesselVerzeichnis.BenutzerModifiziert
        Get
            Return BenutzerModifiziert
        End Get
    End Property

    Private Property ISchluesselVerzeichnis_Kennung As String Implements ISchluesselVerzeichnis.Kennung
        Get
            Return Kennung
        End Get
        Set(value As String)
            ' Kennung = value calls the public setter, so a COM write makes exactly one
            ' put_Kennung call.
            Kennung = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_SchlüsselPosition As Integer Implements ISchluesselVerzeichnis.SchlüsselPosition
        Get
            Return SchlüsselPosition
        End Get
        Set(value As Integer)
            SchlüsselPosition = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_SchlüsselLänge As Integer Implements ISchluesselVerzeichnis.SchlüsselLänge
        Get
            Return SchlüsselLänge
        End Get
        Set(value As Integer)
            SchlüsselLänge = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_Bezeichnung As String Implements ISchluesselVerzeichnis.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(value As String)
            Bezeichnung = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_WerteErhalten As Boolean Implements ISchluesselVerzeichnis.WerteErhalten
        Get
            Return WerteErhalten
        End Get
        Set(value As Boolean)
            WerteErhalten = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_SchlüsselWerte As Object Implements ISchluesselVerzeichnis.SchlüsselWerte
        Get
            Return SchlüsselWerte
        End Get
        Set(value As Object)
            SchlüsselWerte = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_Feld(sFeldName As String) As Object Implements ISchluesselVerzeichnis.Feld
        Get
            ' Feld(sFeldName) resolves to the Default property, the same getter that obj(name)
            ' reaches.
            Return Feld(sFeldName)
        End Get
        Set(value As Object)
            ' The assignment goes through the public setter, which sends sFeldName and then value.
            Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_ObjektKennung As Object Implements ISchluesselVerzeichnis.ObjektKennung
        Get
            Return ObjektKennung
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_ObjektEintrag As String Implements ISchluesselVerzeichnis.ObjektEintrag
        Get
            Return ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_ObjektKriterien As Object Implements ISchluesselVerzeichnis.ObjektKriterien
        Get
            Return ObjektKriterien
        End Get
    End Property

    Private Function ISchluesselVerzeichnis_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements ISchluesselVerzeichnis.RecordSetAusgabe
        Return RecordSetAusgabe(sFelder)
    End Function

    Private Sub ISchluesselVerzeichnis_OpenObject(sSessionId As String) Implements ISchluesselVerzeichnis.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub ISchluesselVerzeichnis_CloseObject() Implements ISchluesselVerzeichnis.CloseObject
        CloseObject()
    End Sub

    Private Sub ISchluesselVerzeichnis_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements ISchluesselVerzeichnis.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub ISchluesselVerzeichnis_CloseRecordSet() Implements ISchluesselVerzeichnis.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Function ISchluesselVerzeichnis_ObjektLeseFelderAnzahl() As Integer Implements ISchluesselVerzeichnis.ObjektLeseFelderAnzahl
        Return ObjektLeseFelderAnzahl()
    End Function

    Private Function ISchluesselVerzeichnis_ObjektSchreibFelderAnzahl() As Integer Implements ISchluesselVerzeichnis.ObjektSchreibFelderAnzahl
        Return ObjektSchreibFelderAnzahl()
    End Function

    Private Property ISchluesselVerzeichnis_RecordSet(sFelder As Object) As Object Implements ISchluesselVerzeichnis.RecordSet
        Get
            ' The index sFelder from the COM call is forwarded unchanged to the public getter.
            Return RecordSet(sFelder)
        End Get
        Set(value As Object)
            ' RecordSet(sFelder) = value goes through the public setter, which sends sFelder and
            ' then value.
            RecordSet(sFelder) = value
        End Set
    End Property

    Private Function ISchluesselVerzeichnis_Objekt(Optional sFelder As Object = Nothing) As Object Implements ISchluesselVerzeichnis.Objekt
        Return Objekt(sFelder)
    End Function

    Private ReadOnly Property ISchluesselVerzeichnis_Liste As Object Implements ISchluesselVerzeichnis.Liste
        Get
            Return Liste
        End Get
    End Property

    ''' <summary>
    ''' Feld stays ByRef so a changed value reaches the COM caller.
    ''' </summary>
    Private Function ISchluesselVerzeichnis_FeldLesen(ByRef Feld As String, Where As String) As Object Implements ISchluesselVerzeichnis.FeldLesen
        ' Here too the parameter Feld hides the property Feld. Passing it on keeps one ByRef chain
        ' from the COM caller to the helper.
        Return FeldLesen(Feld, Where)
    End Function

    Private Function ISchluesselVerzeichnis_FelderLesen(Felder As Object, Where As String) As Object Implements ISchluesselVerzeichnis.FelderLesen
        Return FelderLesen(Felder, Where)
    End Function

    Private Function ISchluesselVerzeichnis_RecordSetLesen(Felder As Object, Where As String) As Object Implements ISchluesselVerzeichnis.RecordSetLesen
        Return RecordSetLesen(Felder, Where)
    End Function

    Private Property ISchluesselVerzeichnis_AbsolutePosition As Integer Implements ISchluesselVerzeichnis.AbsolutePosition
        Get
            Return AbsolutePosition
        End Get
        Set(value As Integer)
            ' A COM write of AbsolutePosition becomes one put_AbsolutePosition call through the
            ' public setter.
            AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_BOF As Boolean Implements ISchluesselVerzeichnis.BOF
        Get
            ' Each COM read of BOF goes through the public getter, so it is one remote call per
            ' read.
            Return BOF
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_Count As Integer Implements ISchluesselVerzeichnis.Count
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_EOF As Boolean Implements ISchluesselVerzeichnis.EOF
        Get
            Return EOF
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_LockEdits As Boolean Implements ISchluesselVerzeichnis.LockEdits
        Get
            Return LockEdits
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_NameEnvironment As String Implements ISchluesselVerzeichnis.NameEnvironment
        Get
            Return NameEnvironment
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_NameConnection As String Implements ISchluesselVerzeichnis.NameConnection
        Get
            Return NameConnection
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_NameRecordSet As String Implements ISchluesselVerzeichnis.NameRecordSet
        Get
            Return NameRecordSet
        End Get
    End Property

    Private Property ISchluesselVerzeichnis_PercentPosition As Single Implements ISchluesselVerzeichnis.PercentPosition
        Get
            Return PercentPosition
        End Get
        Set(value As Single)
            ' A Single from COM goes straight to the public setter and on to prc_vf.
            PercentPosition = value
        End Set
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_Restartable As Boolean Implements ISchluesselVerzeichnis.Restartable
        Get
            Return Restartable
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_RowCount As Integer Implements ISchluesselVerzeichnis.RowCount
        Get
            Return RowCount
        End Get
    End Property

    Private ReadOnly Property ISchluesselVerzeichnis_Updatable As Integer Implements ISchluesselVerzeichnis.Updatable
        Get
            ' Updatable is an Integer in the interface as well, so COM clients also receive an
            ' integer, not a Boolean.
            Return Updatable
        End Get
    End Property

    Private Function ISchluesselVerzeichnis_NummerZiehen() As Integer Implements ISchluesselVerzeichnis.NummerZiehen
        Return NummerZiehen()
    End Function

    Private Sub ISchluesselVerzeichnis_Edit() Implements ISchluesselVerzeichnis.Edit
        Edit()
    End Sub

    Private Sub ISchluesselVerzeichnis_AddNew(Optional nNummer As Object = Nothing) Implements ISchluesselVerzeichnis.AddNew
        ' When the COM caller omits nNummer, the default Nothing is forwarded, and the public
        ' AddNew sends it on as is.
        AddNew(nNummer)
    End Sub

    Private Sub ISchluesselVerzeichnis_Update() Implements ISchluesselVerzeichnis.Update
        Update()
    End Sub

    Private Sub ISchluesselVerzeichnis_Delete() Implements ISchluesselVerzeichnis.Delete
        Delete()
    End Sub

    Private Sub ISchluesselVerzeichnis_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements ISchluesselVerzeichnis.Move
        ' nZeilen keeps its Integer type across the interface, so the caller converts it before
        ' this call, not the helper.
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub ISchluesselVerzeichnis_MoveFirst(Optional KennungLesen As Object = Nothing) Implements ISchluesselVerzeichnis.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub ISchluesselVerzeichnis_MoveLast(Optional KennungLesen As Object = Nothing) Implements ISchluesselVerzeichnis.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub ISchluesselVerzeichnis_MoveNext(Optional KennungLesen As Object = Nothing) Implements ISchluesselVerzeichnis.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub ISchluesselVerzeichnis_MovePrevious(Optional KennungLesen As Object = Nothing) Implements ISchluesselVerzeichnis.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub ISchluesselVerzeichnis_Requery(nZeilen As Integer) Implements ISchluesselVerzeichnis.Requery
        Requery(nZeilen)
    End Sub

    Private Property ISchluesselVerzeichnis_StringRef As String Implements ISchluesselVerzeichnis.StringRef
        Get
            ' StringRef here calls the public override, which calls MyBase. The chain runs from
            ' interface member to override to base.
            Return StringRef
        End Get
        Set(value As String)
            StringRef = value
        End Set
    End Property

    Private Property ISchluesselVerzeichnis_NoDestroy As Boolean Implements ISchluesselVerzeichnis.NoDestroy
        Get
            Return NoDestroy
        End Get
        Set(value As Boolean)
            ' NoDestroy = value goes through the public override to the base class setter.
            NoDestroy = value
        End Set
    End Property
End Class
