' Exposes the import log to COM clients as a thin wrapper over the inherited IXRORIOObject
' helpers. Each interface member does the same three things: it keeps a fixed array of its
' parameter names, hands CheckRef, an operation name and its arguments to one helper call, and
' rethrows any PCSVBException as a COMException. The members follow a record-set style API: open
' and close, navigation, edit, add, update and delete, plus position and state properties. Two
' other members, ImportProtokollLesen and ImportProtokollSchreiben, carry the eleven log columns.
' Record, RecordLesen and RecordSchreiben wrap those two calls so .NET callers get one typed value
' instead of eleven Object arguments.
Imports System.Runtime.InteropServices

''' <summary>
''' The fixed Guid and ProgId let COM clients create the class by name. ClassInterfaceType.None
''' together with ComDefaultInterface means COM sees only IImportProtokoll and no generated class
''' interface. Changing the Guid or ProgId breaks existing registrations.
''' </summary>
<ComVisible(True)> _
<Guid("1DBABAC9-BEF1-5CFA-AE61-288B57C4C502"), _
 ProgId("PriteRia.ImportProtokoll"), _
 ClassInterface(ClassInterfaceType.None), _
 ComDefaultInterface(GetType(IImportProtokoll))> _
Public NotInheritable Class ImportProtokoll
    Inherits IXRORIOObject
    Implements IImportProtokoll
    Const sTypeId As String = "IDL:IXRORIO/ImportProtokoll:1.0"
    Const _sClassName As String = "ImportProtokoll"


    ''' <summary>
    ''' Holds one log row as a value type. Its eleven fields are in the same order as the parameters
    ''' of ImportProtokollLesen and ImportProtokollSchreiben, and RecordLesen and RecordSchreiben
    ''' map them by that position. It is hidden from COM because COM callers use the Object-typed
    ''' parameters directly.
    ''' </summary>
    <System.Serializable(), ComVisible(False)> _
    Public Structure Record
        Dim Nummer As Integer
        Dim Datei As String
        Dim Revision As String
        Dim Status As String
        Dim SammelDatei As Boolean
        Dim ZeitpunktStart As Date
        Dim ZeitpunktEnde As Date
        Dim Eingelesen As Integer
        Dim Geaendert As Integer
        Dim Angelegt As Integer
        Dim Version As String
    End Structure

#Region "Konstruktor"

    ''' <summary>
    ''' Returns the constant type identifier so the base class can read it through this override.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function

    ''' <summary>
    ''' Supplies the class name constant to the base class through its overridable property.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property

#End Region
#Region "Methoden"

''' <summary>
''' This is the template for every wrapper below: a Static name array, one helper call that gets
''' CheckRef, the operation name, the name array and the arguments in the same order, then a Catch
''' that converts PCSVBException into COMException.
''' </summary>
Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object _
		Implements IImportProtokoll.Export
    ' A Static local is initialized once per instance and then reused, so the array is not rebuilt
    ' on every call. New String(0) has upper bound 0, so it holds exactly one name. The names must
    ' stay in step with the arguments passed below.
    Static saParam As String() = New String(0) {"isStruktur"}
		Try
			' The result is assigned through the function name rather than with Return. An omitted
			' isStruktur arrives as Nothing and is forwarded unchanged.
			Export = fnv_vv(CheckRef, "Export", saParam,  isStruktur)
		Catch pe As PCSVBException
			' The HRESULT is the fixed base plus the exception's number. For example, number 5
			' gives -2146828288 + 5 = -2146828283, and the COM caller also receives p_description
			' as the message.
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function

Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) _
		Implements IImportProtokoll.Import
    ' Two names, upper bound 1; the optional vDummy is still listed, so both arguments always
    ' reach the helper, as Nothing when omitted.
    Static saParam As String() = New String(1) {"vVorgabe", "vDummy"}
		Try
			' The operation string here is "_Import" with a leading underscore, unlike the member
			' name. The string, not the .NET method name, is what reaches the helper, so renaming
			' the method leaves it unchanged.
			prc_vvvv(CheckRef, "_Import", saParam,  vVorgabe,  vDummy)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Function ObjektLeseFelder() As Object _
		Implements IImportProtokoll.ObjektLeseFelder
    ' A parameterless call still passes an empty name array, so every helper call has the same
    ' shape.
    Static saParam As String() = New String() {}
		Try
			' The fnv_ family is used where the declared result is Object.
			ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


Public Function ObjektSchreibFelder() As Object _
		Implements IImportProtokoll.ObjektSchreibFelder
    Static saParam As String() = New String() {}
		Try
			ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


Public Function ObjektIdentifikationsFelder() As Object _
		Implements IImportProtokoll.ObjektIdentifikationsFelder
    Static saParam As String() = New String() {}
		Try
			ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function

''' <summary>
''' This Sub has no Implements clause, so it is not a member of IImportProtokoll. Every argument is
''' ByRef, so values written during the call land in the caller's variables. RecordLesen depends on
''' this to collect all eleven columns in one call.
''' </summary>
Public Sub ImportProtokollLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Datei As Object = Nothing, Optional ByRef Revision As Object = Nothing, Optional ByRef Status As Object = Nothing, Optional ByRef SammelDatei As Object = Nothing, Optional ByRef ZeitpunktStart As Object = Nothing, Optional ByRef ZeitpunktEnde As Object = Nothing, Optional ByRef Eingelesen As Object = Nothing, Optional ByRef Geaendert As Object = Nothing, Optional ByRef Angelegt As Object = Nothing, Optional ByRef Version As Object = Nothing)
    ' The eleven names follow the Record field order and must match the argument list one to one.
    Static saParam As String() = New String() {"Nummer", "Datei", "Revision", "Status", "SammelDatei", "ZeitpunktStart", "ZeitpunktEnde", "Eingelesen", "Geaendert", "Angelegt", "Version"}
		Try
			prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef, "ImportProtokollLesen", saParam, Nummer, Datei, Revision, Status, SammelDatei, ZeitpunktStart, ZeitpunktEnde, Eingelesen, Geaendert, Angelegt, Version)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

''' <summary>
''' Only Nummer is ByRef; the other ten are ByVal inputs. So the only value that can flow back to
''' the caller is Nummer, which RecordSchreiben reads after the call.
''' </summary>
Public Sub ImportProtokollSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Datei As Object = Nothing, Optional ByVal Revision As Object = Nothing, Optional ByVal Status As Object = Nothing, Optional ByVal SammelDatei As Object = Nothing, Optional ByVal ZeitpunktStart As Object = Nothing, Optional ByVal ZeitpunktEnde As Object = Nothing, Optional ByVal Eingelesen As Object = Nothing, Optional ByVal Geaendert As Object = Nothing, Optional ByVal Angelegt As Object = Nothing, Optional ByVal Version As Object = Nothing)
    Static saParam As String() = New String() {"Nummer", "Datei", "Revision", "Status", "SammelDatei", "ZeitpunktStart", "ZeitpunktEnde", "Eingelesen", "Geaendert", "Angelegt", "Version"}
		Try
			prc_rvvvvvvvvvvvvvvvvvvvvv(CheckRef, "ImportProtokollSchreiben", saParam, Nummer, Datei, Revision, Status, SammelDatei, ZeitpunktStart, ZeitpunktEnde, Eingelesen, Geaendert, Angelegt, Version)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

''' <summary>
''' This is the default property, bound to the interface's Item, so callers can write obj("Name") to
''' read or assign a field. The getter and setter forward under separate operation names, get_Feld
''' and put_Feld.
''' </summary>
Default Public Property Feld(ByVal sFeldName As String) As Object Implements IImportProtokoll.Item
	Get
        Static saParam As String() = New String() {"sFeldName"}
		Try
			Return fnv_vs(CheckRef, "get_Feld", saParam,  sFeldName)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
	Set(ByVal value As Object)
        ' The setter has its own Static array, because each accessor is a separate procedure. Its
        ' names list the field name first and the new value second, matching the arguments.
        Static saParam As String() = New String() {"sFeldName", "value"}
		Try
			prc_vsvv(CheckRef, "put_Feld", saParam,  sFeldName,  value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Set
End Property

Public ReadOnly Property ObjektKennung() As Object _
		Implements IImportProtokoll.ObjektKennung
	Get
        Static saParam As String() = New String() {}
		Try
			' Property reads are forwarded under a get_ prefixed name, and writes use put_, which
			' is the convention throughout this class.
			Return fnv_(CheckRef, "get_ObjektKennung", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property ObjektEintrag() As String _
		Implements IImportProtokoll.ObjektEintrag
	Get
        Static saParam As String() = New String() {}
		Try
			' The fns_ family is used where the declared result is String.
			Return fns_(CheckRef, "get_ObjektEintrag", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property ObjektKriterien() As Object _
		Implements IImportProtokoll.ObjektKriterien
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnv_(CheckRef, "get_ObjektKriterien", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object _
		Implements IImportProtokoll.RecordSetAusgabe
    Static saParam As String() = New String(0) {"sFelder"}
		Try
			' Takes the same optional field-list argument as Objekt and the RecordSet getter,
			' forwarded as Nothing when omitted.
			RecordSetAusgabe = fnv_vv(CheckRef, "RecordSetAusgabe", saParam,  sFelder)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function

Public Sub OpenObject(ByVal sSessionId As String) _
		Implements IImportProtokoll.OpenObject
    Static saParam As String() = New String(0) {"sSessionId"}
		Try
			' The session id is typed String, and the helper variant (prc_vs) differs from the
			' Object-taking calls accordingly.
			prc_vs(CheckRef, "OpenObject", saParam,  sSessionId)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Sub CloseObject() _
		Implements IImportProtokoll.CloseObject
    Static saParam As String() = New String() {}
		Try
			prc_(CheckRef, "CloseObject", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) _
		Implements IImportProtokoll.OpenRecordSet
    Static saParam As String() = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}
		Try
			' The three optional arguments are forwarded in the order sWhere, sSortedBy,
			' bNoReadFirst, which must match the name array above.
			prc_vvvvvv(CheckRef, "OpenRecordSet", saParam, sWhere, sSortedBy, bNoReadFirst)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Sub CloseRecordSet() _
		Implements IImportProtokoll.CloseRecordSet
    Static saParam As String() = New String() {}
		Try
			prc_(CheckRef, "CloseRecordSet", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Function ObjektLeseFelderAnzahl() As Integer _
		Implements IImportProtokoll.ObjektLeseFelderAnzahl
    Static saParam As String() = New String() {}
		Try
			' The fnl_ family is used where the declared result is Integer.
			ObjektLeseFelderAnzahl = fnl_(CheckRef, "ObjektLeseFelderAnzahl", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


Public Function ObjektSchreibFelderAnzahl() As Integer _
		Implements IImportProtokoll.ObjektSchreibFelderAnzahl
    Static saParam As String() = New String() {}
		Try
			ObjektSchreibFelderAnzahl = fnl_(CheckRef, "ObjektSchreibFelderAnzahl", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


''' <summary>
''' This is a parameterized read/write property. Both accessors carry sFelder, and the setter sends
''' sFelder and the new value together to put_RecordSet.
''' </summary>
Public Overloads Property RecordSet(ByVal sFelder As Object) As Object Implements IImportProtokoll.RecordSet
	Get
        Static saParam As String() = New String() {"sFelder"}
		Try
			Return fnv_vv(CheckRef, "get_RecordSet", saParam,  sFelder)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
	Set(ByVal value As Object)
        Static saParam As String() = New String() {"sFelder", "value"}
		Try
			prc_vvvv(CheckRef, "put_RecordSet", saParam,  sFelder,  value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Set
End Property

Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object _
		Implements IImportProtokoll.Objekt
    Static saParam As String() = New String() {"sFelder"}
		Try
			Objekt = fnv_vv(CheckRef, "Objekt", saParam,  sFelder)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


Public ReadOnly Property Liste() As Object _
		Implements IImportProtokoll.Liste
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnv_(CheckRef, "get_Liste", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object _
		Implements IImportProtokoll.FeldLesen
    Static saParam As String() = New String() {"Feld", "Where"}
		Try
			' Feld is ByRef String, so the helper call may change the caller's variable. This is
			' why the call uses a different helper variant (fnv_rsvs) from FelderLesen.
			FeldLesen = fnv_rsvs(CheckRef, "FeldLesen", saParam, Feld, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function

Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object _
		Implements IImportProtokoll.FelderLesen
    Static saParam As String() = New String() {"Felder", "Where"}
		Try
			' The field list is Object, which allows any shape the helper accepts. The Where text
			' is passed as a String argument alongside it.
			FelderLesen = fnv_vvvs(CheckRef, "FelderLesen", saParam, Felder, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function

Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object _
		Implements IImportProtokoll.RecordSetLesen
    Static saParam As String() = New String() {"Felder", "Where"}
		Try
			RecordSetLesen = fnv_vvvs(CheckRef, "RecordSetLesen", saParam, Felder, Where)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


    Public Property AbsolutePosition() As Integer Implements IImportProtokoll.AbsolutePosition
	Get
		Static saParam As String() = New String() {}
		Try
			' Reads the cursor position as an Integer, assigned through the property name.
			AbsolutePosition = fnl_(CheckRef, "get_AbsolutePosition", saParam)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
	Set(ByVal value As Integer)
        Static saParam As String() = New String() {"value"}
		Try
			' Writes the position; Integer arguments are sent through prc_vl, the same variant
			' Requery uses.
			prc_vl(CheckRef, "put_AbsolutePosition", saParam, value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Set
End Property

Public ReadOnly Property BOF() As Boolean _
		Implements IImportProtokoll.BOF
	Get
        Static saParam As String() = New String() {}
		Try
			' The fnb_ family is used where the declared result is Boolean.
			Return fnb_(CheckRef, "get_BOF", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property Count() As Integer _
		Implements IImportProtokoll.Count
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnl_(CheckRef, "get_Count", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property EOF() As Boolean _
		Implements IImportProtokoll.EOF
	Get
		Static saParam As String() = New String() {}
		Try
			' Assigning to EOF instead of using Return has the same effect: the value is returned
			' when the getter ends.
			EOF = fnb_(CheckRef, "get_EOF", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property LockEdits() As Boolean _
		Implements IImportProtokoll.LockEdits
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnb_(CheckRef, "get_LockEdits", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameEnvironment() As String _
		Implements IImportProtokoll.NameEnvironment
	Get
        Static saParam As String() = New String() {}
		Try
			Return fns_(CheckRef, "get_NameEnvironment", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameConnection() As String _
		Implements IImportProtokoll.NameConnection
	Get
        Static saParam As String() = New String() {}
		Try
			Return fns_(CheckRef, "get_NameConnection", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property NameRecordSet() As String _
		Implements IImportProtokoll.NameRecordSet
	Get
        Static saParam As String() = New String() {}
		Try
			Return fns_(CheckRef, "get_NameRecordSet", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

    Public Property PercentPosition() As Single Implements IImportProtokoll.PercentPosition
	Get
		Static saParam As String() = New String() {}
		Try
			' The fnf_ family is used where the declared result is Single; the setter below uses
			' the matching prc_vf.
			PercentPosition = fnf_(CheckRef, "get_PercentPosition", saParam)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
	Set(ByVal value As Single)
        Static saParam As String() = New String() {"value"}
		Try
			prc_vf(CheckRef, "put_PercentPosition", saParam, value)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Set
End Property

Public ReadOnly Property Restartable() As Boolean _
		Implements IImportProtokoll.Restartable
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnb_(CheckRef, "get_Restartable", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property RowCount() As Integer _
		Implements IImportProtokoll.RowCount
	Get
        Static saParam As String() = New String() {}
		Try
			Return fnl_(CheckRef, "get_RowCount", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public ReadOnly Property Updatable() As Integer _
		Implements IImportProtokoll.Updatable
	Get
        Static saParam As String() = New String() {}
		Try
			' Updatable is declared Integer, not Boolean, so it uses fnl_ like the other Integer
			' getters.
			Return fnl_(CheckRef, "get_Updatable", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Get
End Property

Public Function NummerZiehen() As Integer _
		Implements IImportProtokoll.NummerZiehen
    Static saParam As String() = New String() {}
		Try
			' Returns the helper's Integer result unchanged.
			NummerZiehen = fnl_(CheckRef, "NummerZiehen", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Function


Public Sub Edit() _
		Implements IImportProtokoll.Edit
    Static saParam As String() = New String() {}
		Try
			prc_(CheckRef, "Edit", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) _
		Implements IImportProtokoll.AddNew
    Static saParam As String() = New String() {"nNummer"}
		Try
			' When nNummer is omitted it is forwarded as Nothing, leaving the choice of number to
			' the receiving operation.
			prc_vv(CheckRef, "AddNew", saParam,  nNummer)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Sub Update() _
		Implements IImportProtokoll.Update
    Static saParam As String() = New String() {}
		Try
			prc_(CheckRef, "Update", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub


Public Sub Delete() _
		Implements IImportProtokoll.Delete
    Static saParam As String() = New String() {}
		Try
			prc_(CheckRef, "Delete", saParam )
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) _
		Implements IImportProtokoll.Move
    Static saParam As String() = New String() {"nZeilen", "KennungLesen"}
		Try
			' The row count is a required Integer. KennungLesen is optional and is accepted the
			' same way by MoveFirst, MoveLast, MoveNext and MovePrevious.
			prc_vlvv(CheckRef, "Move", saParam, nZeilen,  KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) _
		Implements IImportProtokoll.MoveFirst
    Static saParam As String() = New String() {"KennungLesen"}
		Try
			prc_vv(CheckRef, "MoveFirst", saParam,  KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) _
		Implements IImportProtokoll.MoveLast
    Static saParam As String() = New String() {"KennungLesen"}
		Try
			prc_vv(CheckRef, "MoveLast", saParam,  KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) _
		Implements IImportProtokoll.MoveNext
    Static saParam As String() = New String() {"KennungLesen"}
		Try
			prc_vv(CheckRef, "MoveNext", saParam,  KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) _
		Implements IImportProtokoll.MovePrevious
    Static saParam As String() = New String() {"KennungLesen"}
		Try
			prc_vv(CheckRef, "MovePrevious", saParam,  KennungLesen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

Public Sub Requery(ByVal nZeilen As Integer) _
		Implements IImportProtokoll.Requery
        Static saParam As String() = New String() {"nZeilen"}
		Try
			' Takes a required Integer row count, sent through the same Integer variant as the
			' AbsolutePosition setter.
			prc_vl(CheckRef, "Requery", saParam, nZeilen)
		Catch pe As PCSVBException
			Throw New COMException(pe.p_description, -2146828288 + pe.number)
		End Try
	End Sub

#End Region
#Region "Properties"
''' <summary>
''' Overrides plus Implements maps the base implementation onto the interface member. No logic is
''' added here, so whatever the base class does is exactly what COM clients see.
''' </summary>
Public Overrides Property StringRef() As String Implements IImportProtokoll.StringRef
	Get
		Return MyBase.StringRef
	End Get
	Set(ByVal Value As String)
		MyBase.StringRef = Value
	End Set
End Property
''' <summary>
''' Like StringRef, this only exposes the inherited NoDestroy flag on IImportProtokoll.
''' </summary>
Public Overrides Property NoDestroy() As Boolean Implements IImportProtokoll.NoDestroy
	Get
		Return MyBase.NoDestroy
	End Get
	Set(ByVal Value As Boolean)
		MyBase.NoDestroy = Value
	End Set
End Property
#End Region

#Region "RecordSet"
    ''' <summary>
    ''' Hidden from COM; gives .NET callers a typed read of the current row.
    ''' </summary>
    <ComVisible(False)> _
	Public Function RecordLesen() As Record 
		' o(10) declares eleven slots, indexes 0 to 10, one per ByRef argument of
		' ImportProtokollLesen.
		Dim o(10) As Object
		ImportProtokollLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10))
		' Each slot is converted by position. Convert maps Nothing to 0, an empty string, False or
		' DateTime.MinValue. DBNull.Value makes ToInt32, ToBoolean and ToDateTime throw
		' InvalidCastException, while ToString yields an empty string. For example, a slot holding
		' "42" gives Nummer = 42.
		Return New Record With {.Nummer = Convert.ToInt32(o(0)), .Datei = Convert.ToString(o(1)), .Revision = Convert.ToString(o(2)), .Status = Convert.ToString(o(3)), .SammelDatei = Convert.ToBoolean(o(4)), .ZeitpunktStart = Convert.ToDateTime(o(5)), .ZeitpunktEnde = Convert.ToDateTime(o(6)), .Eingelesen = Convert.ToInt32(o(7)), .Geaendert = Convert.ToInt32(o(8)), .Angelegt = Convert.ToInt32(o(9)), .Version = Convert.ToString(o(10))}
	End Function
    ''' <summary>
    ''' Hidden from COM. Writes all eleven Record fields and returns the number as it stands after
    ''' the call.
    ''' </summary>
    <ComVisible(False)> _
	Public Function RecordSchreiben(ByVal r As Record ) As Integer
        ' Nummer is boxed into an Object local because the parameter is ByRef Object. A number
        ' written back by the call lands in v, where it can be read afterwards, and r itself stays
        ' unchanged.
        Dim v As Object = r.Nummer
        ImportProtokollSchreiben(v, r.Datei, r.Revision, r.Status, r.SammelDatei, r.ZeitpunktStart, r.ZeitpunktEnde, r.Eingelesen, r.Geaendert, r.Angelegt, r.Version)
        ' If the call leaves v unchanged, this returns r.Nummer. Otherwise it returns the number
        ' the call wrote back, converted with Convert.ToInt32.
        Return Convert.ToInt32(v)
    End Function
#End Region


End Class 'ImportProtokoll
