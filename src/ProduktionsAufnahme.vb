' Exposes one record type to COM clients by forwarding every member through ClntOrbHelper. Each
' call passes CheckRef, an operation name string and an array of parameter names, followed by the
' argument values in the same order, then hands back the result or the values written into ByRef
' arguments. The class stores no record data: position, field values and open state all sit behind
' those calls, so every property read is a separate remote call. Nothing here checks call order,
' so OpenObject, OpenRecordSet, the Move methods, Edit, AddNew, Update and the Close methods are
' forwarded in whatever order the caller makes them. Each member catches PCSVBException and
' rethrows it as COMException with an HRESULT built from the error number. Any other exception
' passes through unchanged. For .NET callers, the Record structure with RecordLesen and
' RecordSchreiben bundles the nine fields into one read call and one write call.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None and ComDefaultInterface, COM clients see only the members of
''' IProduktionsAufnahme, not an automatic class interface. Registered clients locate the class by
''' this Guid and ProgId, so changing either string breaks existing registrations.
''' </summary>
<ComVisible(True)>
<Guid("038EB74B-E28E-5496-A00D-92F9CB023BD2")>
<ProgId("PriteRia.ProduktionsAufnahme")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(IProduktionsAufnahme))>
Public NotInheritable Class ProduktionsAufnahme
    Inherits PCSObject
    Implements IProduktionsAufnahme

    ''' <summary>
    ''' getId returns this string unchanged; it is the only use of the constant in the class.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/ProduktionsAufnahme:1.0"
    ''' <summary>
    ''' ClassName returns this value, so the name is reported through the PCSObject override rather
    ''' than taken from reflection.
    ''' </summary>
    Private Const _sClassName As String = "ProduktionsAufnahme"

    ' Strukturausgabe bei Record-Zugriff
    <Serializable()>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' Because Record is ComVisible(False), it is reachable only from .NET code, which is also
        ''' why RecordLesen and RecordSchreiben are hidden from COM.
        ''' </summary>
        Public nNummer As Integer
        Public sKennung As String
        Public lGesetzesVorlage As Integer
        Public sIKKrankenkassenGruppe As String
        Public sIKKH As String
        Public bIsDrucken As Boolean
        Public bIsAktiv As Boolean
        ''' <summary>
        ''' When the remote value comes back as Nothing, RecordLesen turns it into
        ''' DateTime.MinValue, and RecordSchreiben later sends that date as a real value.
        ''' </summary>
        Public dAktivAb As Date
        Public lTestVerfahren As Integer
    End Structure

    ''' <summary>
    ''' Overrides the PCSObject member so the base class can ask this instance for its type id
    ''' string.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Protected, so only PCSObject and this class read it; the value comes from the constant, not
    ''' from the type's runtime name.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

    ''' <summary>
    ''' isStruktur is optional and typed Object, so an omitted argument is sent as Nothing. The
    ''' result is returned as whatever Object the helper produced, with no conversion.
    ''' </summary>
    Public Function Export(Optional isStruktur As Object = Nothing) As Object _
        Implements IProduktionsAufnahme.Export
        ' A Static local in an instance member is built on the first call and kept for the life of
        ' the instance, so the name array is not reallocated on every call.
        Static sParamName() As String = {"isStruktur"}

        Try
            ' The helper receives the names and the values as separate lists paired by position,
            ' so sParamName(0) labels isStruktur. Reordering one without the other mislabels the
            ' argument.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sParamName, isStruktur)

        Catch ex As PCSVBException
            ' The error number is added to -2146828288 (hex 800A0000). For example, ex.number 91
            ' becomes HRESULT -2146828197 (hex 800A005B), and p_description becomes the COM error
            ' text. Only PCSVBException is translated here.
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' The remote operation is called "_Import", with a leading underscore, even though the public
    ''' method is Import. The string in the helper call has to stay as written.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe As Object, Optional vDummy As Object = Nothing) _
        Implements IProduktionsAufnahme.Import

        ' Two names for two values: vDummy is always sent, as Nothing when the caller omits it, so
        ' the remote side always gets both arguments.
        Static sParamName() As String = {"vVorgabe", "vDummy"}

        Try
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sParamName, vVorgabe, vDummy)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' The field list comes back as an untyped Object, so its shape is whatever the remote side
    ''' returns.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object _
        Implements IProduktionsAufnahme.ObjektLeseFelder
        ' An empty name array matches a call that sends no arguments after the operation name.
        Static sParamName() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function

    Public Function ObjektSchreibFelder() As Object _
        Implements IProduktionsAufnahme.ObjektSchreibFelder
        Static sParamName() As String = {}
        Try
            ' Same pattern as ObjektLeseFelder; the two differ only in the operation name string,
            ' so a typo there calls the wrong remote operation.
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function

    Public Function ObjektIdentifikationsFelder() As Object _
        Implements IProduktionsAufnahme.ObjektIdentifikationsFelder
        Static sParamName() As String = {}
        Try
            ' Returns the identification field set as Object, with no conversion and no caching,
            ' so each call is a fresh request.
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' All nine parameters are ByRef, and RecordLesen relies on the values coming back through
    ''' them. An omitted argument arrives as Nothing, and its value is then lost to the caller.
    ''' </summary>
    Public Sub ProduktionsAufnahmeLesen( _
        Optional ByRef nNummer As Object = Nothing, _
        Optional ByRef sKennung As Object = Nothing, _
        Optional ByRef lGesetzesVorlage As Object = Nothing, _
        Optional ByRef sIKKrankenkassenGruppe As Object = Nothing, _
        Optional ByRef sIKKH As Object = Nothing, _
        Optional ByRef bIsDrucken As Object = Nothing, _
        Optional ByRef bIsAktiv As Object = Nothing, _
        Optional ByRef dAktivAb As Object = Nothing, _
        Optional ByRef lTestVerfahren As Object = Nothing) _
        Implements IProduktionsAufnahme.ProduktionsAufnahmeLesen

        ' The nine names line up one to one with the nine ByRef arguments on the next call.
        ' RecordLesen relies on the same order when it reads slots 0 to 8 of its array.
        Static sParamName() As String = {"nNummer", "sKennung", "lGesetzesVorlage", "sIKKrankenkassenGruppe", "sIKKH", "bIsDrucken", "bIsAktiv", "dAktivAb", "lTestVerfahren"}
        Try
            ' Passing the parameters ByRef lets whatever the helper writes reach the caller's
            ' variables. That includes array elements such as RecordLesen's vWerte(i).
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrv(CheckRef, "ProduktionsAufnahmeLesen", sParamName, nNummer, sKennung, lGesetzesVorlage, sIKKrankenkassenGruppe, sIKKH, bIsDrucken, bIsAktiv, dAktivAb, lTestVerfahren)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' The four values come back through ByRef parameters in the order shown. The parameter names
    ''' keep the ü spelling, while the matching property getters call operations spelt with ue.
    ''' Each string has to stay exactly as written.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen( _
        Optional ByRef sZeitHinzugefügt As Object = Nothing, _
        Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
        Optional ByRef sZeitModifiziert As Object = Nothing, _
        Optional ByRef sBenutzerModifiziert As Object = Nothing) _
        Implements IProduktionsAufnahme.ModifikationsNachweisLesen

        Static sParamName() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ' The four names and four ByRef values keep the same position order as the method's
            ' parameter list.
            ClntOrbHelper.prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", sParamName, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' No number is written here, so this call cannot change nNummer, and RecordSchreiben drops
    ''' Record.nNummer. Omitted arguments are sent as Nothing.
    ''' </summary>
    Public Sub ProduktionsAufnahmeSchreiben( _
        Optional sKennung As Object = Nothing, _
        Optional lGesetzesVorlage As Object = Nothing, _
        Optional sIKKrankenkassenGruppe As Object = Nothing, _
        Optional sIKKH As Object = Nothing, _
        Optional bIsDrucken As Object = Nothing, _
        Optional bIsAktiv As Object = Nothing, _
        Optional dAktivAb As Object = Nothing, _
        Optional lTestVerfahren As Object = Nothing) _
        Implements IProduktionsAufnahme.ProduktionsAufnahmeSchreiben

        ' Eight names for eight values, starting at sKennung. The read counterpart sends nine,
        ' with nNummer first.
        Static sParamName() As String = {"sKennung", "lGesetzesVorlage", "sIKKrankenkassenGruppe", "sIKKH", "bIsDrucken", "bIsAktiv", "dAktivAb", "lTestVerfahren"}
        Try
            ' Arguments go by value here, so nothing the helper does to them returns to the
            ' caller, unlike the ByRef read method above.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvv(CheckRef, "ProduktionsAufnahmeSchreiben", sParamName, sKennung, lGesetzesVorlage, sIKKrankenkassenGruppe, sIKKH, bIsDrucken, bIsAktiv, dAktivAb, lTestVerfahren)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub

    '41.020.020 (availability) Property AbsolutePosition
    Public Property AbsolutePosition() As Integer _
        Implements IProduktionsAufnahme.AbsolutePosition
        Get
            Static sParamName() As String = {}
            Try
                ' Readable properties call an operation named "get_" plus the property name, and
                ' writable ones call "put_" plus the name. A property's Get and Set therefore
                ' reach two distinct remote operations.
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Integer)
            Static sParamName() As String = {"value"}
            Try
                ' The setter labels its single argument "value", so the remote side receives the
                ' new position under that name.
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '41.020.030 (availability) Property BOF
    Public ReadOnly Property BOF() As Boolean _
        Implements IProduktionsAufnahme.BOF
        Get
            Static sParamName() As String = {}
            Try
                ' Each read asks the remote side again; the flag is never stored on this object.
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.040 (availability) Property Count
    Public ReadOnly Property Count() As Integer _
        Implements IProduktionsAufnahme.Count
        Get
            Static sParamName() As String = {}
            Try
                ' Count and RowCount below call different remote operations, get_Count and
                ' get_RowCount, even though both return Integer.
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.070 (availability) Property EOF
    Public ReadOnly Property EOF() As Boolean _
        Implements IProduktionsAufnahme.EOF
        Get
            Static sParamName() As String = {}
            Try
                ' A loop that tests EOF and then calls MoveNext costs two remote calls per row, so
                ' reading 100 rows makes about 200 calls plus the field reads.
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.090 (availability) Property LockEdits
    Public ReadOnly Property LockEdits() As Boolean _
        Implements IProduktionsAufnahme.LockEdits
        Get
            Static sParamName() As String = {}
            Try
                ' Read-only here: there is no put_LockEdits call, so a caller cannot change this
                ' through this class.
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.100 (availability) Property NameEnvironment
    Public ReadOnly Property NameEnvironment() As String _
        Implements IProduktionsAufnahme.NameEnvironment
        Get
            Static sParamName() As String = {}
            Try
                ' The environment name comes back as a String from the remote side on every read.
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.110 (availability) Property NameConnection
    Public ReadOnly Property NameConnection() As String _
        Implements IProduktionsAufnahme.NameConnection
        Get
            Static sParamName() As String = {}
            Try
                ' The connection name is read fresh from the remote side each time, like the other
                ' Name properties.
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.120 (availability) Property NameRecordSet
    Public ReadOnly Property NameRecordSet() As String _
        Implements IProduktionsAufnahme.NameRecordSet
        Get
            Static sParamName() As String = {}
            Try
                ' The record set name is fetched the same way as the environment and connection
                ' names, with no local copy.
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.130 (availability) Property PercentPosition
    Public Property PercentPosition() As Single _
        Implements IProduktionsAufnahme.PercentPosition
        Get
            Static sParamName() As String = {}
            Try
                ' PercentPosition is the only Single-typed property. Its getter and setter use
                ' helpers distinct from the Integer ones used by AbsolutePosition.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Single)
            Static sParamName() As String = {"value"}
            Try
                ' Assigning PercentPosition sends the Single unchanged to put_PercentPosition; any
                ' range check happens remotely.
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '41.020.160 (availability) Property Restartable
    Public ReadOnly Property Restartable() As Boolean _
        Implements IProduktionsAufnahme.Restartable
        Get
            Static sParamName() As String = {}
            Try
                ' Restartable is read-only; nothing in this class sends a value for it.
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.170 (availability) Property RowCount
    Public ReadOnly Property RowCount() As Integer _
        Implements IProduktionsAufnahme.RowCount
        Get
            Static sParamName() As String = {}
            Try
                ' This is a separate remote call from Count, so code that needs both makes two
                ' calls.
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.180 (availability) Property Updatable
    Public ReadOnly Property Updatable() As Integer _
        Implements IProduktionsAufnahme.Updatable
        Get
            Static sParamName() As String = {}
            Try
                ' Updatable is typed Integer, unlike the Boolean flags next to it, and the number
                ' is passed to callers as received.
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '41.020.030 (availability) Method NummerZiehen
    Public Function NummerZiehen() As Integer _
        Implements IProduktionsAufnahme.NummerZiehen
        Static sParamName() As String = {}
        Try
            ' The drawn number is returned as an Integer. This class neither keeps it nor passes
            ' it on to AddNew.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '41.020.040 (availability) Method Edit
    Public Sub Edit() _
        Implements IProduktionsAufnahme.Edit
        Static sParamName() As String = {}
        Try
            ' No arguments are sent; the record that is edited is decided on the remote side by
            ' the current position.
            ClntOrbHelper.prc_(CheckRef, "Edit", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.050 (availability) Method AddNew
    Public Sub AddNew(Optional nNummer As Object = Nothing) _
        Implements IProduktionsAufnahme.AddNew
        Static sParamName() As String = {"nNummer"}
        Try
            ' nNummer is optional Object, so omitting it sends Nothing. Apart from the number
            ' returned by NummerZiehen, this is the only place in the class where a record number
            ' goes out.
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", sParamName, nNummer)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.060 (availability) Method Update
    Public Sub Update() _
        Implements IProduktionsAufnahme.Update
        Static sParamName() As String = {}
        Try
            ' Sends no values. Field changes must already have gone out through the put_
            ' properties, Feld, or ProduktionsAufnahmeSchreiben before this call.
            ClntOrbHelper.prc_(CheckRef, "Update", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.070 (availability) Method Delete
    Public Sub Delete() _
        Implements IProduktionsAufnahme.Delete
        Static sParamName() As String = {}
        Try
            ' No argument identifies the record, so the delete applies to whatever the remote side
            ' considers current.
            ClntOrbHelper.prc_(CheckRef, "Delete", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.080 (availability) Method Move
    Public Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) _
        Implements IProduktionsAufnahme.Move
        Static sParamName() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is a required Integer and KennungLesen an optional Object. Both are always
            ' sent, the second as Nothing when omitted.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", sParamName, nZeilen, KennungLesen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.090 (availability) Method MoveFirst
    Public Sub MoveFirst(Optional KennungLesen As Object = Nothing) _
        Implements IProduktionsAufnahme.MoveFirst
        Static sParamName() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape and differ only in
            ' the operation name string.
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sParamName, KennungLesen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.100 (availability) Method MoveLast
    Public Sub MoveLast(Optional KennungLesen As Object = Nothing) _
        Implements IProduktionsAufnahme.MoveLast
        Static sParamName() As String = {"KennungLesen"}
        Try
            ' The optional KennungLesen is forwarded untouched, as Nothing if the caller leaves it
            ' out.
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sParamName, KennungLesen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.110 (availability) Method MoveNext
    Public Sub MoveNext(Optional KennungLesen As Object = Nothing) _
        Implements IProduktionsAufnahme.MoveNext
        Static sParamName() As String = {"KennungLesen"}
        Try
            ' Moving does not refresh any local data, because there is none. Field properties read
            ' after this call fetch the new row's values.
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sParamName, KennungLesen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.120 (availability) Method MovePrevious
    Public Sub MovePrevious(Optional KennungLesen As Object = Nothing) _
        Implements IProduktionsAufnahme.MovePrevious
        Static sParamName() As String = {"KennungLesen"}
        Try
            ' Like the other Move methods, this forwards the call; BOF is a separate remote read
            ' the caller has to make.
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sParamName, KennungLesen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '41.020.130 (availability) Method Requery
    Public Sub Requery(nZeilen As Integer) _
        Implements IProduktionsAufnahme.Requery
        Static sParamName() As String = {"nZeilen"}
        Try
            ' Requery takes a required Integer nZeilen and sends it under that name.
            ClntOrbHelper.prc_vl(CheckRef, "Requery", sParamName, nZeilen)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub


    '40.080.50  (get) Eigenschaft: Nummer 
    Public ReadOnly Property Nummer() As Integer _
        Implements IProduktionsAufnahme.Nummer
        Get
            Static sParamName() As String = {}
            Try
                ' The class has no setter for Nummer; a number can only be sent through AddNew's
                ' optional argument.
                Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '40.080.60  (get) Eigenschaft: ZeitHinzugefügt 
    Public ReadOnly Property ZeitHinzugefügt() As String _
        Implements IProduktionsAufnahme.ZeitHinzugefügt
        Get
            Static sParamName() As String = {}
            Try
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_ZeitHinzugefuegt", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '40.080.70  (get) Eigenschaft: BenutzerHinzugefügt 
    Public ReadOnly Property BenutzerHinzugefügt() As String _
        Implements IProduktionsAufnahme.BenutzerHinzugefügt
        Get
            Static sParamName() As String = {}
            Try
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef, "get_BenutzerHinzugefuegt", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '40.080.80  (get) Eigenschaft: ZeitModifiziert 
    Public ReadOnly Property ZeitModifiziert() As String _
        Implements IProduktionsAufnahme.ZeitModifiziert
        Get
            Static sParamName() As String = {}
            Try
                ' Returns a String as received; no date parsing happens here.
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef, "get_ZeitModifiziert", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '40.080.90  (get) Eigenschaft: BenutzerModifiziert 
    Public ReadOnly Property BenutzerModifiziert() As String _
        Implements IProduktionsAufnahme.BenutzerModifiziert
        Get
            Static sParamName() As String = {}
            Try
                ' Reads the modifying user as a String in a separate call from ZeitModifiziert.
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef, "get_BenutzerModifiziert", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '40.080.100 (get/let) Eigenschaft: Kennung 
    Public Property Kennung() As String _
        Implements IProduktionsAufnahme.Kennung
        Get
            Static sParamName() As String = {}
            Try
                ' Reading Kennung and then writing it makes two remote calls. Reading several
                ' fields this way costs one call each, whereas ProduktionsAufnahmeLesen makes one
                ' call in total.
                Kennung = ClntOrbHelper.fns_(CheckRef, "get_Kennung", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As String)
            Static sParamName() As String = {"value"}
            Try
                ' The new value is sent at once to put_Kennung and is not buffered here. Whether
                ' it lasts until Update runs depends on the remote side.
                ClntOrbHelper.prc_vs(CheckRef, "put_Kennung", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.110 (get/let) Eigenschaft: GesetzesVorlage 
    Public Property GesetzesVorlage() As Integer _
        Implements IProduktionsAufnahme.GesetzesVorlage
        Get
            Static sParamName() As String = {}
            Try
                ' GesetzesVorlage travels as Integer in both directions, the same type as
                ' Record.lGesetzesVorlage.
                GesetzesVorlage = ClntOrbHelper.fnl_(CheckRef, "get_GesetzesVorlage", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Integer)
            Static sParamName() As String = {"value"}
            Try
                ' put_GesetzesVorlage receives the Integer unchanged under the name "value".
                ClntOrbHelper.prc_vl(CheckRef, "put_GesetzesVorlage", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.120 (get/let) Eigenschaft: IKKrankenkassenGruppe 
    Public Property IKKrankenkassenGruppe() As String _
        Implements IProduktionsAufnahme.IKKrankenkassenGruppe
        Get
            Static sParamName() As String = {}
            Try
                ' String getter; the value is passed through without trimming or checks.
                IKKrankenkassenGruppe = ClntOrbHelper.fns_(CheckRef, "get_IKKrankenkassenGruppe", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As String)
            Static sParamName() As String = {"value"}
            Try
                ' Forwards the String to put_IKKrankenkassenGruppe, including Nothing if the
                ' caller assigns it.
                ClntOrbHelper.prc_vs(CheckRef, "put_IKKrankenkassenGruppe", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.130 (get/let) Eigenschaft: IKKH 
    Public Property IKKH() As String _
        Implements IProduktionsAufnahme.IKKH
        Get
            Static sParamName() As String = {}
            Try
                ' IKKH is read as a String on every access, with nothing stored here.
                IKKH = ClntOrbHelper.fns_(CheckRef, "get_IKKH", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As String)
            Static sParamName() As String = {"value"}
            Try
                ' Sends the new IKKH string to put_IKKH immediately.
                ClntOrbHelper.prc_vs(CheckRef, "put_IKKH", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.140 (get/let) Eigenschaft: IsDrucken 
    Public Property IsDrucken() As Boolean _
        Implements IProduktionsAufnahme.IsDrucken
        Get
            Static sParamName() As String = {}
            Try
                ' Boolean getter; the same flag also arrives as slot 5 in
                ' ProduktionsAufnahmeLesen.
                IsDrucken = ClntOrbHelper.fnb_(CheckRef, "get_IsDrucken", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Boolean)
            Static sParamName() As String = {"value"}
            Try
                ' Assigning IsDrucken sends the Boolean under the name "value".
                ClntOrbHelper.prc_vb(CheckRef, "put_IsDrucken", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.150 (get/let) Eigenschaft: IsAktiv 
    Public Property IsAktiv() As Boolean _
        Implements IProduktionsAufnahme.IsAktiv
        Get
            Static sParamName() As String = {}
            Try
                ' IsAktiv is read remotely each time and matches slot 6 of the record read.
                IsAktiv = ClntOrbHelper.fnb_(CheckRef, "get_IsAktiv", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Boolean)
            Static sParamName() As String = {"value"}
            Try
                ' The flag goes out immediately and is not related here to AktivAb; any link
                ' between them is handled remotely.
                ClntOrbHelper.prc_vb(CheckRef, "put_IsAktiv", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.160 (get/let) Eigenschaft: AktivAb 
    Public Property AktivAb() As Date _
        Implements IProduktionsAufnahme.AktivAb
        Get
            Static sParamName() As String = {}
            Try
                ' AktivAb uses Date helpers in both directions, unlike ZeitHinzugefügt and the
                ' other audit times, which travel as String.
                AktivAb = ClntOrbHelper.fnd_(CheckRef, "get_AktivAb", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Date)
            Static sParamName() As String = {"value"}
            Try
                ' Sends the Date to put_AktivAb; no range or Date.MinValue check is made here.
                ClntOrbHelper.prc_vd(CheckRef, "put_AktivAb", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '40.080.170 (get/let) Eigenschaft: TestVerfahren 
    Public Property TestVerfahren() As Integer _
        Implements IProduktionsAufnahme.TestVerfahren
        Get
            Static sParamName() As String = {}
            Try
                ' TestVerfahren is an Integer, read in its own remote call.
                TestVerfahren = ClntOrbHelper.fnl_(CheckRef, "get_TestVerfahren", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Integer)
            Static sParamName() As String = {"value"}
            Try
                ' Sends the Integer to put_TestVerfahren unchanged.
                ClntOrbHelper.prc_vl(CheckRef, "put_TestVerfahren", sParamName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '50.030.10  (get/let) Eigenschaft: Feld 
    Default Public Property Feld(sFeldName As String) As Object _
        Implements IProduktionsAufnahme.Feld
        Get
            ' As the Default property, obj("Kennung") reads through get_Feld with the name sent as
            ' sFeldName. Whether a field name is valid is decided remotely.
            Static sParamName() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sParamName, sFeldName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(value As Object)
            Static sParamName() As String = {"sFeldName", "value"}
            Try
                ' The setter sends two values in this order, sFeldName then value, matching the
                ' two names in its array.
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sParamName, sFeldName, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    '50.030.20  (get) Eigenschaft: ObjektKennung 
    Public ReadOnly Property ObjektKennung() As Object _
        Implements IProduktionsAufnahme.ObjektKennung
        Get
            Static sParamName() As String = {}
            Try
                ' The identifier comes back as an untyped Object, not as the Integer Nummer.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '50.030.30  (get) Eigenschaft: ObjektEintrag 
    Public ReadOnly Property ObjektEintrag() As String _
        Implements IProduktionsAufnahme.ObjektEintrag
        Get
            Static sParamName() As String = {}
            Try
                ' A String result, unlike ObjektKennung and ObjektKriterien, which are returned as
                ' Object.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '50.030.40  (get) Eigenschaft: ObjektKriterien 
    Public ReadOnly Property ObjektKriterien() As Object _
        Implements IProduktionsAufnahme.ObjektKriterien
        Get
            Static sParamName() As String = {}
            Try
                ' The criteria are returned as Object exactly as the helper gives them.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '50.030.50  (sub) Methode: RecordSetAusgabe 
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object _
        Implements IProduktionsAufnahme.RecordSetAusgabe
        Static sParamName() As String = {"sFelder"}
        Try
            ' Despite the "(sub)" label, this is a Function. It returns the remote result as
            ' Object and sends sFelder as Nothing when omitted.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sParamName, sFelder)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.60  (sub) Methode: OpenObject 
    Public Sub OpenObject(ByVal sSessionId As String) _
        Implements IProduktionsAufnahme.OpenObject
        Static sParamName() As String = {"sSessionId"}
        Try
            ' The session id is a required String and is forwarded under the name sSessionId. This
            ' class keeps no copy of it.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sParamName, sSessionId)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '50.030.70  (sub) Methode: CloseObject 
    Public Sub CloseObject() _
        Implements IProduktionsAufnahme.CloseObject
        Static sParamName() As String = {}
        Try
            ' Sends no arguments, and this class changes no state of its own on close.
            ClntOrbHelper.prc_(CheckRef, "CloseObject", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '50.030.80  (sub) Methode: OpenRecordSet 
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) _
        Implements IProduktionsAufnahme.OpenRecordSet
        Static sParamName() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' All three optional arguments are always sent, each as Nothing when omitted, in the
            ' order sWhere, sSortedBy, bNoReadFirst.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sParamName, sWhere, sSortedBy, bNoReadFirst)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '50.030.90  (sub) Methode: CloseRecordSet 
    Public Sub CloseRecordSet() _
        Implements IProduktionsAufnahme.CloseRecordSet
        Static sParamName() As String = {}
        Try
            ' Closing the record set is a plain forwarded call with no local state reset.
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Sub
    '50.030.10  (sub) Methode: ObjektLeseFelderAnzahl 
    Public Function ObjektLeseFelderAnzahl() As Integer _
        Implements IProduktionsAufnahme.ObjektLeseFelderAnzahl
        Static sParamName() As String = {}
        Try
            ' Returns the count as Integer in a separate call from ObjektLeseFelder, so the two
            ' can be fetched independently.
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.11  (sub) Methode: ObjektSchreibFelderAnzahl 
    Public Function ObjektSchreibFelderAnzahl() As Integer _
        Implements IProduktionsAufnahme.ObjektSchreibFelderAnzahl
        Static sParamName() As String = {}
        Try
            ' Same as ObjektLeseFelderAnzahl, but for the write fields.
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", sParamName)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.20  (get/let) Eigenschaft: RecordSet 
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Get
            ' RecordSet is a parameterized property without an Implements clause; the two private
            ' members below connect it to the interface.
            Static sParamName() As String = {"sFelder"}
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sParamName, sFelder)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
        Set(ByVal value As Object)
            Static sParamName() As String = {"sFelder", "value"}
            Try
                ' Sends sFelder and then the value, matching the two names in the array.
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sParamName, sFelder, value)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Binds the interface's set_RecordSet method to the property, so the COM path goes through the
    ''' same remote call and error mapping as the .NET property.
    ''' </summary>
    Private Sub IProduktionsAufnahme_set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements IProduktionsAufnahme.set_RecordSet
        RecordSet(sFelder) = value
    End Sub
    ''' <summary>
    ''' Binds the interface's get_RecordSet to the property getter in the same way.
    ''' </summary>
    Private Function IProduktionsAufnahme_get_RecordSet(ByVal sFelder As Object) As Object Implements IProduktionsAufnahme.get_RecordSet
        Return RecordSet(sFelder)
    End Function
    '50.030.30  (sub) Methode: Objekt 
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object _
        Implements IProduktionsAufnahme.Objekt
        Static sParamName() As String = {"sFelder"}
        Try
            ' Another "(sub)" label on a Function; sFelder is sent as Nothing when omitted, and
            ' the result is returned as Object.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sParamName, sFelder)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.40  (get) Eigenschaft: Liste 
    Public ReadOnly Property Liste() As Object _
        Implements IProduktionsAufnahme.Liste
        Get
            Static sParamName() As String = {}
            Try
                ' Liste is fetched through get_Liste as an untyped Object on every read.
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", sParamName)

            Catch ex As PCSVBException
                Throw New COMException(ex.p_description, (-2146828288 + ex.number))
            End Try
        End Get
    End Property
    '50.030.50  (sub) Methode: FeldLesen 
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object _
        Implements IProduktionsAufnahme.FeldLesen
        Static sParamName() As String = {"Feld", "Where"}
        Try
            ' Feld is ByRef, so anything the helper writes back reaches the caller's variable,
            ' while Where is sent by value.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sParamName, Feld, Where)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.60  (sub) Methode: FelderLesen 
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object _
        Implements IProduktionsAufnahme.FelderLesen
        Static sParamName() As String = {"Felder", "Where"}
        Try
            ' FelderLesen and RecordSetLesen below use the same helper and arguments and differ
            ' only in the operation name.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sParamName, Felder, Where)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function
    '50.030.70  (sub) Methode: RecordSetLesen 
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object _
        Implements IProduktionsAufnahme.RecordSetLesen
        Static sParamName() As String = {"Felder", "Where"}
        Try
            ' Returns the remote result as Object; Felder is passed by value, so the caller's copy
            ' is not written back.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sParamName, Felder, Where)

        Catch ex As PCSVBException
            Throw New COMException(ex.p_description, (-2146828288 + ex.number))
        End Try
    End Function

    Public Overrides Property StringRef() As String _
        Implements IProduktionsAufnahme.StringRef
        Get
            ' StringRef is overridden only to add the Implements clause; the value stays the one
            ' held by PCSObject.
            Return MyBase.StringRef
        End Get
        Set(value As String)
            MyBase.StringRef = value
        End Set
    End Property

    Public Overrides Property NoDestroy() As Boolean _
        Implements IProduktionsAufnahme.NoDestroy
        Get
            ' NoDestroy forwards to MyBase in both directions, so the interface and the base class
            ' share one setting.
            Return MyBase.NoDestroy
        End Get
        Set(value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from COM because its return type, Record, is not COM-visible.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record
        ' Dim vWerte(8) gives nine slots, indexes 0 to 8, one for each ByRef parameter of
        ' ProduktionsAufnahmeLesen.
        Dim vWerte(8) As Object
        ' Array elements passed ByRef are written in place, so after this call each slot holds
        ' what the helper returned, or Nothing if it wrote nothing.
        ProduktionsAufnahmeLesen(vWerte(0), vWerte(1), vWerte(2), vWerte(3), vWerte(4), vWerte(5), vWerte(6), vWerte(7), vWerte(8))
        ' Convert maps Nothing to 0, False or DateTime.MinValue. It rounds a Double 2.5 to 2 and
        ' 3.5 to 4, and throws on DBNull or unparsable text. Those exceptions are not
        ' PCSVBException and reach the caller unchanged.
        Return New Record With {
            .nNummer = Convert.ToInt32(vWerte(0)),
            .sKennung = Convert.ToString(vWerte(1)),
            .lGesetzesVorlage = Convert.ToInt32(vWerte(2)),
            .sIKKrankenkassenGruppe = Convert.ToString(vWerte(3)),
            .sIKKH = Convert.ToString(vWerte(4)),
            .bIsDrucken = Convert.ToBoolean(vWerte(5)),
            .bIsAktiv = Convert.ToBoolean(vWerte(6)),
            .dAktivAb = Convert.ToDateTime(vWerte(7)),
            .lTestVerfahren = Convert.ToInt32(vWerte(8))}
    End Function

    ''' <summary>
    ''' Also hidden from COM, because its parameter is a Record.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(rRecord As Record)
        ' Every field is sent as a value, so a freshly created Record sends 0, False and
        ' Date.MinValue rather than leaving those arguments out. Only a string field left as
        ' Nothing goes out as Nothing.
        ProduktionsAufnahmeSchreiben(rRecord.sKennung, rRecord.lGesetzesVorlage, rRecord.sIKKrankenkassenGruppe, rRecord.sIKKH, rRecord.bIsDrucken, rRecord.bIsAktiv, rRecord.dAktivAb, rRecord.lTestVerfahren)
    End Sub
End Class
