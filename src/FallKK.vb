' Exposes to COM clients a proxy whose public members each forward one named remote operation
' through ClntOrbHelper and return, or write back, what that call yields. Every forwarding member
' passes the base member CheckRef, the operation name, a static array of parameter names, and then
' the arguments in the same order as those names. A PCSVBException raised during the call is
' rethrown as a COMException, so COM callers see an HRESULT instead of a .NET exception type.
' Apart from the constant identifiers and the per-method name arrays, the class keeps no state of
' its own; opening, closing and row navigation all happen remotely. RecordLesen and
' RecordSchreiben wrap the ByRef read and write calls in a typed Record for .NET callers. Option
' Strict Off permits the implicit conversions in the assignments of helper results below.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None means COM clients reach members only through IFallKK, so a public member
''' that is not in that interface cannot be seen from COM. The Guid and ProgId fix the class's COM
''' registration identity, and clients registered against the current values stop finding the class
''' if either changes.
''' </summary>
<ComVisible(True)>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IFallKK))>
<Guid("DF97C4A8-BDF2-5B5B-B54C-B35085E345B3")>
<ProgId("PriteRia.FallKK")>
Public NotInheritable Class FallKK
    Inherits IXRORIOObject
    Implements IFallKK

    ''' <summary>
    ''' Returned by getId; it follows the IDL repository-id layout: prefix, module/interface, then
    ''' the version after the colon.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/FallKK:1.0"

    ''' <summary>
    ''' Backs the ClassName override and is kept separate from sTypeId, which carries the remote
    ''' type identifier instead.
    ''' </summary>
    Private Const _sClassName As String = "FallKK"

    ''' <summary>
    ''' Reports the remote type identifier, not the class name.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property

    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IFallKK.Export
        ' A Static local in an instance method is created once per instance and then reused. The
        ' names must stay in the same order as the arguments passed after them, here only
        ' isStruktur.
        Static asParam() As String = {"isStruktur"}
        With Me
            Try
                ' The remote Export result is passed back as Object without any conversion; an
                ' omitted isStruktur is sent as Nothing.
                Export = ClntOrbHelper.fnv_vv(.CheckRef, "Export", asParam, isStruktur)

            Catch oPCSE As PCSVBException
                ' Adding the error number to &H800A0000 builds an HRESULT in the form used for
                ' Visual Basic runtime errors over COM; for example, number 91 gives &H800A005B.
                ' The PCSVBException text becomes the COM error description.
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IFallKK.Import
        Static asParam() As String = {"vVorgabe", "vDummy"}
        With Me
            Try
                ' The remote operation name sent here is _Import, with a leading underscore, not
                ' Import. vDummy is always forwarded, as Nothing when omitted, and fills the
                ' second slot named in asParam.
                Call ClntOrbHelper.prc_vvvv(.CheckRef, "_Import", asParam, vVorgabe, vDummy)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Typed pair used by RecordLesen and RecordSchreiben. ComVisible(False) keeps it out of what
    ''' COM sees, and Serializable lets standard .NET serializers handle it as long as Daten holds a
    ''' serializable value.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
        Public Nummer As Integer
        Public Daten As Object
    End Structure

    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder take no arguments and
    ''' return the remote result as an untyped Object.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements IFallKK.ObjektLeseFelder
        ' An array declared with upper bound -1 has zero elements, so parameterless operations
        ' send an empty name list rather than Nothing.
        Static asParam(-1) As String

        With Me
            Try
                ObjektLeseFelder = ClntOrbHelper.fnv_(.CheckRef, "ObjektLeseFelder", asParam)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public Function ObjektSchreibFelder() As Object Implements IFallKK.ObjektSchreibFelder
        Static asParam(-1) As String

        With Me
            Try
                ObjektSchreibFelder = ClntOrbHelper.fnv_(.CheckRef, "ObjektSchreibFelder", asParam)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public Function ObjektIdentifikationsFelder() As Object Implements IFallKK.ObjektIdentifikationsFelder
        Static asParam(-1) As String

        With Me
            Try
                ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(.CheckRef, "ObjektIdentifikationsFelder", asParam)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    ''' <summary>
    ''' Both arguments are ByRef, so the remote call can write Nummer and Daten back into the
    ''' caller's variables; RecordLesen relies on this to fill its array slots.
    ''' </summary>
    Public Sub FallKKLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Daten As Object = Nothing) Implements IFallKK.FallKKLesen
        Static asParam() As String = {"Nummer", "Daten"}
        With Me
            Try
                Call ClntOrbHelper.prc_rvrv(.CheckRef, "FallKKLesen", asParam, Nummer, Daten)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' As in FallKKLesen, both arguments are ByRef. RecordSchreiben reads Nummer back after this
    ''' call, so any number written there becomes its result.
    ''' </summary>
    Public Sub FallKKSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByRef Daten As Object = Nothing) Implements IFallKK.FallKKSchreiben
        Static asParam() As String = {"Nummer", "Daten"}
        With Me
            Try
                Call ClntOrbHelper.prc_rvrv(.CheckRef, "FallKKSchreiben", asParam, Nummer, Daten)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Nothing is cached: each read of Nummer makes one remote get_Nummer call.
    ''' </summary>
    Public ReadOnly Property Nummer As Integer Implements IFallKK.Nummer
        Get
            Static asParam(-1) As String
            With Me
                Try
                    Nummer = ClntOrbHelper.fnl_(.CheckRef, "get_Nummer", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    ''' <summary>
    ''' Default property, so obj("Name") reads or writes a single field by name. The getter sends
    ''' get_Feld; the setter sends put_Feld with the new value listed under the name value, after
    ''' sFeldName.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements IFallKK.Feld
        Get
            Static asParam() As String = {"sFeldName"}
            With Me
                Try
                    Feld = ClntOrbHelper.fnv_vs(.CheckRef, "get_Feld", asParam, sFeldName)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
        Set(ByVal pv As Object)
            Static asParam() As String = {"sFeldName", "value"}
            With Me
                Try
                    Call ClntOrbHelper.prc_vsvv(.CheckRef, "put_Feld", asParam, sFeldName, pv)


                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Set
    End Property

    ''' <summary>
    ''' ObjektKennung, ObjektEintrag and ObjektKriterien each make one remote call per read and keep
    ''' no copy of the result.
    ''' </summary>
    Public ReadOnly Property ObjektKennung As Object Implements IFallKK.ObjektKennung
        Get
            Static asParam(-1) As String
            With Me
                Try
                    ObjektKennung = ClntOrbHelper.fnv_(.CheckRef, "get_ObjektKennung", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    Public ReadOnly Property ObjektEintrag As String Implements IFallKK.ObjektEintrag
        Get
            Static asParam(-1) As String
            With Me
                Try
                    ObjektEintrag = ClntOrbHelper.fns_(.CheckRef, "get_ObjektEintrag", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    Public ReadOnly Property ObjektKriterien As Object Implements IFallKK.ObjektKriterien
        Get
            Static asParam(-1) As String
            With Me
                Try
                    ObjektKriterien = ClntOrbHelper.fnv_(.CheckRef, "get_ObjektKriterien", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    ''' <summary>
    ''' sFelder is optional and forwarded as Nothing when omitted. The returned Object is exactly
    ''' what the remote RecordSetAusgabe yields.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IFallKK.RecordSetAusgabe
        Static asParam() As String = {"sFelder"}
        With Me
            Try
                RecordSetAusgabe = ClntOrbHelper.fnv_vv(.CheckRef, "RecordSetAusgabe", asParam, sFelder)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    ''' <summary>
    ''' The session id is forwarded as the only argument and is not stored in this class.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IFallKK.OpenObject
        Static asParam() As String = {"sSessionId"}
        With Me
            Try
                Call ClntOrbHelper.prc_vs(.CheckRef, "OpenObject", asParam, sSessionId)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub CloseObject() Implements IFallKK.CloseObject
        Static asParam(-1) As String
        With Me
            Try
                Call ClntOrbHelper.prc_(.CheckRef, "CloseObject", asParam)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' All three arguments are optional Objects, so each one that is omitted reaches the remote
    ''' OpenRecordSet as Nothing. The three names in asParam must stay aligned with sWhere,
    ''' sSortedBy and bNoReadFirst.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IFallKK.OpenRecordSet
        Static asParam() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        With Me
            Try
                Call ClntOrbHelper.prc_vvvvvv(.CheckRef, "OpenRecordSet", asParam, sWhere, sSortedBy, bNoReadFirst)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Like CloseObject, this sends an empty parameter list and changes no state on the client
    ''' side.
    ''' </summary>
    Public Sub CloseRecordSet() Implements IFallKK.CloseRecordSet
        Static asParam(-1) As String
        With Me
            Try
                Call ClntOrbHelper.prc_(.CheckRef, "CloseRecordSet", asParam)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' The setter is written before the getter, but the two are independent remote calls:
    ''' put_RecordSet sends sFelder and the value, while get_RecordSet sends only sFelder.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IFallKK.RecordSet
        Set(ByVal pv As Object)
            Static asParam() As String = {"sFelder", "value"}
            With Me
                Try
                    Call ClntOrbHelper.prc_vvvv(.CheckRef, "put_RecordSet", asParam, sFelder, pv)


                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Set
        Get
            Static asParam() As String = {"sFelder"}
            With Me
                Try
                    RecordSet = ClntOrbHelper.fnv_vv(.CheckRef, "get_RecordSet", asParam, sFelder)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IFallKK.Objekt
        Static asParam() As String = {"sFelder"}
        With Me
            Try
                Objekt = ClntOrbHelper.fnv_vv(.CheckRef, "Objekt", asParam, sFelder)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public ReadOnly Property Liste As Object Implements IFallKK.Liste
        Get
            Static asParam(-1) As String
            With Me
                Try
                    Liste = ClntOrbHelper.fnv_(.CheckRef, "get_Liste", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef, so the remote call may overwrite the caller's field-name string; Where is
    ''' sent by value and cannot change.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IFallKK.FeldLesen
        Static asParam() As String = {"Feld", "Where"}
        With Me
            Try
                FeldLesen = ClntOrbHelper.fnv_rsvs(.CheckRef, "FeldLesen", asParam, Feld, Where)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFallKK.FelderLesen
        Static asParam() As String = {"Felder", "Where"}
        With Me
            Try
                FelderLesen = ClntOrbHelper.fnv_vvvs(.CheckRef, "FelderLesen", asParam, Felder, Where)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    ''' <summary>
    ''' Uses the same helper and parameter names as FelderLesen; only the remote operation name
    ''' differs.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IFallKK.RecordSetLesen
        Static asParam() As String = {"Felder", "Where"}
        With Me
            Try
                RecordSetLesen = ClntOrbHelper.fnv_vvvs(.CheckRef, "RecordSetLesen", asParam, Felder, Where)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    ''' <summary>
    ''' Both accessors go remote. The setter lists its Integer under the name value, in line with
    ''' the other put_ calls.
    ''' </summary>
    Public Property AbsolutePosition As Integer Implements IFallKK.AbsolutePosition
        Get
            Static asParam(-1) As String
            With Me
                Try
                    AbsolutePosition = ClntOrbHelper.fnl_(.CheckRef, "get_AbsolutePosition", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
        Set(ByVal pl As Integer)
            Static asParam() As String = {"value"}
            With Me
                Try
                    Call ClntOrbHelper.prc_vl(.CheckRef, "put_AbsolutePosition", asParam, pl)


                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Set
    End Property

    ''' <summary>
    ''' Each read of EOF is a remote call, so a loop that tests EOF after every MoveNext makes two
    ''' round trips per row.
    ''' </summary>
    Public ReadOnly Property EOF As Boolean Implements IFallKK.EOF
        Get
            Static asParam(-1) As String
            With Me
                Try
                    EOF = ClntOrbHelper.fnb_(.CheckRef, "get_EOF", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    ''' <summary>
    ''' Not cached: the count is fetched again on every read.
    ''' </summary>
    Public ReadOnly Property RowCount As Integer Implements IFallKK.RowCount
        Get
            Static asParam(-1) As String
            With Me
                Try
                    RowCount = ClntOrbHelper.fnl_(.CheckRef, "get_RowCount", asParam)

                Catch oPCSE As PCSVBException
                    Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

                End Try
            End With
        End Get
    End Property

    ''' <summary>
    ''' Returns the Integer from the remote NummerZiehen; the proxy neither stores nor checks it.
    ''' </summary>
    Public Function NummerZiehen() As Integer Implements IFallKK.NummerZiehen
        Static asParam(-1) As String
        With Me
            Try
                NummerZiehen = ClntOrbHelper.fnl_(.CheckRef, "NummerZiehen", asParam)

            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Function

    Public Sub Edit() Implements IFallKK.Edit
        Static asParam(-1) As String
        With Me
            Try
                Call ClntOrbHelper.prc_(.CheckRef, "Edit", asParam)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' nNummer is optional, and the remote AddNew receives Nothing when it is omitted. Edit, AddNew
    ''' and Update are separate remote calls, and this class does not track whether an edit is
    ''' pending.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IFallKK.AddNew
        Static asParam() As String = {"nNummer"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "AddNew", asParam, nNummer)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub Update() Implements IFallKK.Update
        Static asParam(-1) As String
        With Me
            Try
                Call ClntOrbHelper.prc_(.CheckRef, "Update", asParam)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Nummer is optional and is sent as Nothing when omitted, so the choice of row in that case is
    ''' made remotely.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IFallKK.Delete
        Static asParam() As String = {"Nummer"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "Delete", asParam, Nummer)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' nZeilen is a strict Integer, while KennungLesen is an optional Object. MoveFirst, MoveLast,
    ''' MoveNext and MovePrevious share the same optional KennungLesen argument and forwarding
    ''' pattern.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IFallKK.Move
        Static asParam() As String = {"nZeilen", "KennungLesen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vlvv(.CheckRef, "Move", asParam, nZeilen, KennungLesen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IFallKK.MoveFirst
        Static asParam() As String = {"KennungLesen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "MoveFirst", asParam, KennungLesen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IFallKK.MoveLast
        Static asParam() As String = {"KennungLesen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "MoveLast", asParam, KennungLesen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IFallKK.MoveNext
        Static asParam() As String = {"KennungLesen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "MoveNext", asParam, KennungLesen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IFallKK.MovePrevious
        Static asParam() As String = {"KennungLesen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vv(.CheckRef, "MovePrevious", asParam, KennungLesen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Unlike the Move methods, nZeilen is required here and no KennungLesen is sent.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer) Implements IFallKK.Requery
        Static asParam() As String = {"nZeilen"}
        With Me
            Try
                Call ClntOrbHelper.prc_vl(.CheckRef, "Requery", asParam, nZeilen)


            Catch oPCSE As PCSVBException
                Throw New COMException(oPCSE.p_description, &H800A0000 + oPCSE.number)

            End Try
        End With
    End Sub

    ''' <summary>
    ''' StringRef and NoDestroy only delegate to the base, so they can be listed in IFallKK and
    ''' reached by COM clients.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IFallKK.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    Public Overrides Property NoDestroy As Boolean Implements IFallKK.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM; gives .NET callers a typed Record instead of two ByRef Objects.
    ''' </summary>
    <Runtime.InteropServices.ComVisible(False)>
    Function RecordLesen() As Record
        ' Two Nothing slots. Passing array elements ByRef lets FallKKLesen write its results
        ' straight into args(0) and args(1).
        Dim args = New Object(1) {}
        FallKKLesen(args(0), args(1))
        ' Convert.ToInt32 turns a Nothing number into 0, turns the string "12" into 12, and throws
        ' if the value cannot be converted.
        Return New Record With {.Nummer = Convert.ToInt32(args(0)), .Daten = args(1)}
    End Function

    <Runtime.InteropServices.ComVisible(False)>
    Function RecordSchreiben(r As Record) As Integer
        ' Boxing r.Nummer into an Object variable gives FallKKSchreiben a ByRef slot it can
        ' overwrite. For example, 0 goes in, 4711 is written back, and 4711 is returned.
        Dim args As Object = r.Nummer
        ' r is a ByVal copy, so anything written back into r.Daten stays in that copy and does not
        ' reach the caller.
        FallKKSchreiben(args, r.Daten)
        ' Returns the number as it stands after the call, which is the original r.Nummer when
        ' nothing is written back.
        Return Convert.ToInt32(args)
    End Function

End Class
