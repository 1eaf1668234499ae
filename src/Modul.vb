Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices


''' <summary>
''' ClassInterfaceType.None means COM clients get no generated class interface and see only IModul,
''' the default interface. A public member added to this class is unreachable from COM until IModul
''' declares it and an IModul_ member below forwards to it.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), _
Guid("6D3A353E-70B2-579C-9608-9C3929069F05"), _
ProgId("PriteRia.Modul"), _
ClassInterface(ClassInterfaceType.None), _
ComDefaultInterface(GetType(IModul))>
Public NotInheritable Class Modul
    Inherits PCSObject
    Implements IModul


    ''' <summary>
    ''' CORBA repository id in the form IDL:&lt;scoped name&gt;:&lt;major&gt;.&lt;minor&gt;,
    ''' returned by getId.
    ''' </summary>
    Const sTypeId As String = "IDL:PCS/Modul:1.0"

    ''' <summary>
    ''' Short class name that the ClassName override returns. It is separate from sTypeId, which
    ''' getId returns, so changing one leaves the other as it is.
    ''' </summary>
    Private Const _sClassName As String = "Modul"

    ''' <summary>
    ''' Returns the repository id, not the short class name held in ClassName.
    ''' </summary>
    Public Overrides Function getId() As String
        ' Returns a constant, so every instance reports "IDL:PCS/Modul:1.0" whatever remote object
        ' CheckRef resolves to.
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Supplies the fixed short name "Modul" to the base class. Unlike nearly every other member
    ''' here, it makes no remote call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As string
        Get
            ' Assigning to the property name sets the Get's return value, the same as a Return
            ' statement would.
            ClassName = _sClassName
        End Get
    End Property

'typedef-Deklarationen

<System.Serializable(), System.Runtime.InteropServices.ComVisible(False)> Public Structure Record
                ''' <summary>
                ''' The nine fields follow the nine ByRef parameters of ModulLesen one to one, so
                ''' RecordLesen fills them from o(0) to o(8). Adding or moving a field means
                ''' changing that mapping and RecordSchreiben's argument list as well.
                ''' </summary>
                Public nNummer As Integer
''' <summary>
''' RecordSchreiben sends this value first, through an Object local, because ModulSchreiben has no
''' number slot in front of it.
''' </summary>
Public sKennung As String
Public sBezeichnung As String
Public sProgrammName As String
''' <summary>
''' As a Boolean field it can never be Nothing. A Record left at its default therefore sends False
''' through RecordSchreiben, not an omitted argument.
''' </summary>
Public bIsBereitstellenDA As Boolean
Public sModulTyp As String
''' <summary>
''' No dedicated property exists for this field. It travels only through ModulLesen and
''' ModulSchreiben, and so through RecordLesen and RecordSchreiben, or by name through Feld.
''' </summary>
Public sReihenfolgeAnzeige As String
''' <summary>
''' As a Date field it can never be Nothing. A Record left at its default carries DateTime.MinValue,
''' and RecordSchreiben sends that value instead of leaving the argument out.
''' </summary>
Public dModulDatum As Date
''' <summary>
''' Last slot: o(8) in RecordLesen and the final argument to ModulSchreiben.
''' </summary>
Public sModulVersion As String

            End Structure

'Funktionen

Public Function Export(
Optional ByVal isStruktur As Object = Nothing) As Object
' Exportiert alle Daten des Objektes in ein Variant-Feld
' Eingabeparameter:
'   iStruktur: optional (default=FALSE): Struktur
' Rückgabe: Feld aller Daten in der Form:
'   vFelder(0) = Feldname(0), vFelder(1) = Wert(0), ... vFelder(2n) = Feldname(n), vFelder(2n+1) = Wert(n)
'   wobei n>=1
Const sFunctionName As String = "Export"

' Static keeps one name array per Modul instance, built on the first call and reused by every
' later call. It lists the parameter names in the same order as the values handed to the helper.
' Reordering one without the other pairs names with the wrong values. Because later calls share
' the array, nothing may write into it.
Static vVorgabe() As String = {"isStruktur"}
' Declared without a value, so it stays Nothing until the helper returns. The Return below is
' reached only when the call did not throw.
Dim varResult As Object

' Every remote member in this class repeats this same Try shape and no handler is shared, so a
' change to the error mapping has to be made in each of them.
Try

    ' Me.CheckRef() is evaluated inside the Try, so a PCSVBException raised while resolving the
    ' reference is converted exactly like an error from the remote call itself.
    varResult = ClntOrbHelper.fnv_vv(Me.CheckRef(), sFunctionName, vVorgabe, isStruktur)

Catch ex As PCSVBException
    ' The HRESULT is &H800A0000 plus the server's error number, so number 5 reaches the COM caller
    ' as &H800A0005. Numbers above &HFFFF would spill into the facility bits. Only PCSVBException
    ' is mapped here; any other exception passes through unchanged.
    Throw New COMException(ex.p_description, &H800A0000 + ex.number)
End Try
' Returns whatever the helper produced, as is. This side does no check on the name/value pair
' layout described above.
Return varResult
End Function

''' <summary>
''' Here the parameter vVorgabe carries the data to import, not a list of names. That is why the
''' Static name array in this Sub is called vParameter.
''' </summary>
Public Sub Import(
ByVal vVorgabe As Object, 
Optional ByVal vDummy As Object = Nothing) 
' Importiert die Daten in das Objekt
' Eingabeparameter:
'    vVorgabe: Importfeld
Const sFunctionName As String = "_Import"

' The remote name is "_Import", with a leading underscore, so it differs from this Sub's own name.
' Both names are always sent. When vDummy is omitted, its value goes out as Nothing.
Static vParameter() As String = {"vVorgabe", "vDummy"}

' Visual Basic guards the one-time initializer of a Static local, so concurrent first calls on one
' instance still build the name array only once.
Try 

    ' Called as a Sub, so no result comes back. Only an error from the helper reaches the caller,
    ' as a COMException.
    Call ClntOrbHelper.prc_vvvv(Me.CheckRef(), sFunctionName, vParameter, vVorgabe, vDummy)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Takes no arguments. The result is typed Object and is handed back exactly as the helper returns
''' it.
''' </summary>
Public Function ObjektLeseFelder() As Object
Const sFunctionName As String = "ObjektLeseFelder"

' An upper bound of -1 gives a zero-length array, so this call sends no parameter names. The same
' pattern recurs wherever a remote call takes no arguments.
Static vVorgabe(-1) As String
' Holds Nothing until the helper returns. If the helper throws, this value is never returned.
Dim vgResult As Object

Try

    ' CheckRef is called again on every invocation. This method keeps no reference of its own
    ' between calls.
    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Same zero-argument shape as ObjektLeseFelder. Only the remote name it sends is different.
''' </summary>
Public Function ObjektSchreibFelder() As Object
Const sFunctionName As String = "ObjektSchreibFelder"

Static vVorgabe(-1) As String
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Same shape again. The three field-list functions share no state; each keeps its own empty Static
''' array.
''' </summary>
Public Function ObjektIdentifikationsFelder() As Object
Const sFunctionName As String = "ObjektIdentifikationsFelder"

Static vVorgabe(-1) As String
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Every parameter is a ByRef out slot, so callers pass variables to receive the values. An omitted
''' one gets its own temporary, and whatever the helper writes to it is discarded.
''' </summary>
Public Sub ModulLesen(
Optional ByRef nNummer As Object = Nothing, 
Optional ByRef sKennung As Object = Nothing, 
Optional ByRef sBezeichnung As Object = Nothing, 
Optional ByRef sProgrammName As Object = Nothing, 
Optional ByRef bIsBereitstellenDA As Object = Nothing, 
Optional ByRef sModulTyp As Object = Nothing, 
Optional ByRef sReihenfolgeAnzeige As Object = Nothing, 
Optional ByRef dModulDatum As Object = Nothing, 
Optional ByRef sModulVersion As Object = Nothing) 
' The helper receives this string, not the name of the calling member. Renaming the Sub alone
' therefore leaves the remote call as it was.
Const sFunctionName As String = "ModulLesen"

' Names follow the parameter order that RecordLesen and the Record structure rely on.
Static vVorgabe() As String = {"nNummer", "sKennung", "sBezeichnung", "sProgrammName", "bIsBereitstellenDA", "sModulTyp", "sReihenfolgeAnzeige", "dModulDatum", "sModulVersion"}

Try 

    ' Me.CheckRef() is evaluated before the nine ByRef arguments are passed. Each argument
    ' position lines up with the name at the same index of vVorgabe, so nNummer pairs with index 0
    ' and sModulVersion with index 8.
    Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrv(Me.CheckRef(), sFunctionName, vVorgabe, nNummer, sKennung, sBezeichnung, sProgrammName, bIsBereitstellenDA, sModulTyp, sReihenfolgeAnzeige, dModulDatum, sModulVersion)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Returns all four audit fields as Object through ByRef slots in one remote call. The separate
''' properties below each make one call and return String.
''' </summary>
Public Sub ModifikationsNachweisLesen(
Optional ByRef sZeitHinzugefügt As Object = Nothing, 
Optional ByRef sBenutzerHinzugefügt As Object = Nothing, 
Optional ByRef sZeitModifiziert As Object = Nothing, 
Optional ByRef sBenutzerModifiziert As Object = Nothing) 
' Remote name of the combined audit read. The four single-value properties below use their own
' get_ names instead.
Const sFunctionName As String = "ModifikationsNachweisLesen"

' Four names for the four ByRef slots, in parameter order. These names keep the "ü" spelling,
' unlike the "ue" in the matching get_ property names below.
Static vVorgabe() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}

Try 

    ' Nothing here resets the four slots before or after the call. What they hold on return is
    ' whatever the helper left in them.
    Call ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef(), sFunctionName, vVorgabe, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Writes every field except the number. AddNew is the only call here that sends a nNummer. An
''' omitted argument and one passed as Nothing look the same to the helper.
''' </summary>
Public Sub ModulSchreiben(
Optional ByVal sKennung As Object = Nothing, 
Optional ByVal sBezeichnung As Object = Nothing, 
Optional ByVal sProgrammName As Object = Nothing, 
Optional ByVal bIsBereitstellenDA As Object = Nothing, 
Optional ByVal sModulTyp As Object = Nothing, 
Optional ByVal sReihenfolgeAnzeige As Object = Nothing, 
Optional ByVal dModulDatum As Object = Nothing, 
Optional ByVal sModulVersion As Object = Nothing) 
' Remote name for the combined write. The single-field property setters below send put_ names
' instead.
Const sFunctionName As String = "ModulSchreiben"

' Eight names for eight values, in parameter order. Unlike ModulLesen, there is no "nNummer"
' entry.
Static vVorgabe() As String = {"sKennung", "sBezeichnung", "sProgrammName", "bIsBereitstellenDA", "sModulTyp", "sReihenfolgeAnzeige", "dModulDatum", "sModulVersion"}

Try 

    ' The parameters are ByVal, so nothing the helper does to them reaches the caller, unlike in
    ' ModulLesen.
    Call ClntOrbHelper.prc_vvvvvvvvvvvvvvvv(Me.CheckRef(), sFunctionName, vVorgabe, sKennung, sBezeichnung, sProgrammName, bIsBereitstellenDA, sModulTyp, sReihenfolgeAnzeige, dModulDatum, sModulVersion)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Has no setter, so this class can send a number only through AddNew.
''' </summary>
Public ReadOnly Property Nummer() As Integer
Get
' Property names go out with a "get_" or "put_" prefix. The bare property name is never sent.
Const sPropertyName As String = "get_Nummer"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    ' This Integer-returning helper also serves Count, RowCount, AbsolutePosition, Updatable,
    ' NummerZiehen and the two Anzahl functions.
    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Get
End Property

''' <summary>
''' Read-only, with no put_ counterpart anywhere in this class. The only other way to read it is
''' ModifikationsNachweisLesen.
''' </summary>
Public ReadOnly Property ZeitHinzugefügt() As String
Get
' The remote name spells "ue" where the property name has "ü". The helper receives this string,
' not the property name, so the two must not be aligned.
Const sPropertyName As String = "get_ZeitHinzugefuegt"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    ' String-returning helper. Every String getter below repeats this same call shape.
    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

Public ReadOnly Property BenutzerHinzugefügt() As String
Get
' Same "ue" spelling as get_ZeitHinzugefuegt; the string is sent as is.
Const sPropertyName As String = "get_BenutzerHinzugefuegt"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

''' <summary>
''' Spelled without an umlaut in both the property name and the remote name, so the spelling rule
''' above does not apply here.
''' </summary>
Public ReadOnly Property ZeitModifiziert() As String
Get
Const sPropertyName As String = "get_ZeitModifiziert"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

''' <summary>
''' Plain spelling as well. Like the other three audit fields, it has no setter.
''' </summary>
Public ReadOnly Property BenutzerModifiziert() As String
Get
Const sPropertyName As String = "get_BenutzerModifiziert"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

''' <summary>
''' Reads and writes use two separate remote names, get_Kennung and put_Kennung, and each access is
''' a round trip of its own.
''' </summary>
Public Property Kennung() As String
Get
Const sPropertyName As String = "get_Kennung"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
Set
' The getter and setter each keep their own Static array. The setter's single name "value" pairs
' with the value argument.
Const sPropertyName As String = "put_Kennung"

Static vVorgabe() As String = {"value"}

Try

  ' value is the implicit Set parameter. The String-sending helper used here also carries
  ' OpenObject's session id.
  Call ClntOrbHelper.prc_vs(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Same getter and setter pattern as Kennung, sent under get_Bezeichnung and put_Bezeichnung.
''' </summary>
Public Property Bezeichnung() As String
Get
Const sPropertyName As String = "get_Bezeichnung"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
Set
Const sPropertyName As String = "put_Bezeichnung"

Static vVorgabe() As String = {"value"}

Try

  Call ClntOrbHelper.prc_vs(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Same String pattern again. The value is also part of ModulLesen and ModulSchreiben, where it
''' sits in the fourth slot.
''' </summary>
Public Property ProgrammName() As String
Get
Const sPropertyName As String = "get_ProgrammName"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
Set
Const sPropertyName As String = "put_ProgrammName"

Static vVorgabe() As String = {"value"}

Try

  Call ClntOrbHelper.prc_vs(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Boolean property. Its getter and setter use the Boolean helpers instead of the String ones that
''' the neighbouring properties use.
''' </summary>
Public Property IsBereitstellenDA() As Boolean
Get
Const sPropertyName As String = "get_IsBereitstellenDA"

Static vVorgabe(-1) As String
Dim b_Result As Boolean

Try

    ' Same Boolean helper as BOF, EOF, LockEdits and Restartable.
    b_Result = ClntOrbHelper.fnb_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return b_Result
End Get
Set
Const sPropertyName As String = "put_IsBereitstellenDA"

Static vVorgabe() As String = {"value"}

Try

  ' Boolean-sending helper, used in this class only by this setter.
  Call ClntOrbHelper.prc_vb(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' String property like Kennung. It is part of the Record as the sixth slot, o(5).
''' </summary>
Public Property ModulTyp() As String
Get
Const sPropertyName As String = "get_ModulTyp"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
Set
Const sPropertyName As String = "put_ModulTyp"

Static vVorgabe() As String = {"value"}

Try

  Call ClntOrbHelper.prc_vs(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Date property. Unlike RecordLesen, which converts slot o(7) with Convert.ToDateTime, this
''' property applies no conversion of its own to the helper's result.
''' </summary>
Public Property ModulDatum() As Date
Get
Const sPropertyName As String = "get_ModulDatum"

Static vVorgabe(-1) As String
Dim d_Result As Date

Try

    d_Result = ClntOrbHelper.fnd_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return d_Result
End Get
Set
Const sPropertyName As String = "put_ModulDatum"

Static vVorgabe() As String = {"value"}

Try

  ' Date-sending helper, used in this class only by this setter.
  Call ClntOrbHelper.prc_vd(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' String property. It fills the last Record slot, o(8), when read through ModulLesen instead.
''' </summary>
Public Property ModulVersion() As String
Get
Const sPropertyName As String = "get_ModulVersion"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
Set
Const sPropertyName As String = "put_ModulVersion"

Static vVorgabe() As String = {"value"}

Try

  Call ClntOrbHelper.prc_vs(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Default makes modul("Name") shorthand for Feld("Name"). The getter sends only the field name.
''' The setter sends the name, then the value, matching {"sFeldName", "value"}.
''' </summary>
Default Public Property Feld(
Byval sFeldName As String) As Object
Get
' Unlike the typed properties above, a single remote name serves any field; the field is chosen by
' the sFeldName argument.
Const sPropertyName As String = "get_Feld"

Static vVorgabe() As String = {"sFeldName"}
Dim vgResult As Object

Try

    ' Only the field name goes out. The result is typed Object, so its runtime type is whatever
    ' the helper returns for that field.
    vgResult = ClntOrbHelper.fnv_vs(Me.CheckRef(), sPropertyName, vVorgabe, sFeldName)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Get
Set
Const sPropertyName As String = "put_Feld"

' Two names for two values. The order here puts the field name before the value, so the argument
' order in the call below must match it.
Static vVorgabe() As String = {"sFeldName", "value"}

Try

  ' sFeldName and value are passed in the same order as the names above.
  Call ClntOrbHelper.prc_vsvv(Me.CheckRef(),sPropertyName, vVorgabe, sFeldName, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Returned as Object with no conversion, unlike ObjektEintrag, which comes back as String through
''' the String helper.
''' </summary>
Public ReadOnly Property ObjektKennung() As Object
Get
Const sPropertyName As String = "get_ObjektKennung"

Static vVorgabe(-1) As String
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Get
End Property

Public ReadOnly Property ObjektEintrag() As String
Get
Const sPropertyName As String = "get_ObjektEintrag"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

''' <summary>
''' Same untyped shape as ObjektKennung, under its own remote name.
''' </summary>
Public ReadOnly Property ObjektKriterien() As Object
Get
Const sPropertyName As String = "get_ObjektKriterien"

Static vVorgabe(-1) As String
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Get
End Property

''' <summary>
''' Same request shape as Objekt: one optional value under the name sFelder, sent as Nothing when
''' omitted.
''' </summary>
Public Function RecordSetAusgabe(
Optional ByVal sFelder As Object = Nothing) As Object
Const sFunctionName As String = "RecordSetAusgabe"

Static vVorgabe() As String = {"sFelder"}
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_vv(Me.CheckRef(), sFunctionName, vVorgabe, sFelder)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' sSessionId is required and typed String, unlike most arguments here, which are optional Object
''' values.
''' </summary>
Public Sub OpenObject(
ByVal sSessionId As String) 
Const sFunctionName As String = "OpenObject"

Static vVorgabe() As String = {"sSessionId"}

Try 

    ' Uses the same String-sending helper as the property setters, with the method name in place
    ' of a put_ name.
    Call ClntOrbHelper.prc_vs(Me.CheckRef(), sFunctionName, vVorgabe, sSessionId)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Counterpart of OpenObject. It takes no arguments, so no session id is sent.
''' </summary>
Public Sub CloseObject() 
Const sFunctionName As String = "CloseObject"

Static vVorgabe(-1) As String

Try 

    Call ClntOrbHelper.prc_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' All three arguments are optional and arrive as Nothing when omitted. All three names are sent
''' either way.
''' </summary>
Public Sub OpenRecordSet(
Optional ByVal sWhere As Object = Nothing, 
Optional ByVal sSortedBy As Object = Nothing, 
Optional ByVal bNoReadFirst As Object = Nothing) 
Const sFunctionName As String = "OpenRecordSet"

Static vVorgabe() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

Try 

    ' Three values for three names, in parameter order. Swapping sWhere and sSortedBy here would
    ' send each under the other's name.
    Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef(), sFunctionName, vVorgabe, sWhere, sSortedBy, bNoReadFirst)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Counterpart of OpenRecordSet. It takes no arguments, so the where and sort values are not sent
''' again.
''' </summary>
Public Sub CloseRecordSet() 
Const sFunctionName As String = "CloseRecordSet"

Static vVorgabe(-1) As String

Try 

    Call ClntOrbHelper.prc_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' A separate remote call. Nothing here checks its result against the length of the array that
''' ObjektLeseFelder returns.
''' </summary>
Public Function ObjektLeseFelderAnzahl() As Integer
Const sFunctionName As String = "ObjektLeseFelderAnzahl"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Function

''' <summary>
''' Same as ObjektLeseFelderAnzahl, for the write fields. It is not compared with
''' ObjektSchreibFelder either.
''' </summary>
Public Function ObjektSchreibFelderAnzahl() As Integer
Const sFunctionName As String = "ObjektSchreibFelderAnzahl"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Function


''' <summary>
''' The setter sends sFelder before value, in the order of its name array. The getter sends sFelder
''' alone.
''' </summary>
Public Property RecordSet(
Byval sFelder As Object) As Object
Set
Const sPropertyName As String = "put_RecordSet"

Static vVorgabe() As String = {"sFelder", "value"}

Try 

    ' Reuses the helper that Import calls, with the index value and the assigned value as its two
    ' values.
    Call ClntOrbHelper.prc_vvvv(Me.CheckRef(), sPropertyName, vVorgabe, sFelder, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
Get
Const sPropertyName As String = "get_RecordSet"

Static vVorgabe() As String = {"sFelder"}
Dim vgResult As Object

Try

    ' Same helper and single-name shape as Objekt and RecordSetAusgabe, but sent under the name
    ' get_RecordSet.
    vgResult = ClntOrbHelper.fnv_vv(Me.CheckRef(), sPropertyName, vVorgabe, sFelder)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Get
End Property

''' <summary>
''' Functionally the same request as the RecordSet getter except for the remote name, and sFelder
''' may be left out here.
''' </summary>
Public Function Objekt(
Optional ByVal sFelder As Object = Nothing) As Object
Const sFunctionName As String = "Objekt"

Static vVorgabe() As String = {"sFelder"}
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_vv(Me.CheckRef(), sFunctionName, vVorgabe, sFelder)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Takes no arguments. The result is typed Object, whatever its contents.
''' </summary>
Public ReadOnly Property Liste() As Object
Get
Const sPropertyName As String = "get_Liste"

Static vVorgabe(-1) As String
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Get
End Property

''' <summary>
''' Feld is ByRef, so a change the helper makes reaches the caller. IModul_FeldLesen passes its own
''' ByRef parameter on, so COM callers see that change too.
''' </summary>
Public Function FeldLesen(
ByRef Feld As String, 
ByVal Where As String) As Object
Const sFunctionName As String = "FeldLesen"

Static vVorgabe() As String = {"Feld", "Where"}
Dim vgResult As Object

Try

    ' Feld goes in by reference and Where by value. After the call, Feld holds whatever the helper
    ' left in it.
    vgResult = ClntOrbHelper.fnv_rsvs(Me.CheckRef(), sFunctionName, vVorgabe, Feld, Where)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Same shape as RecordSetLesen. The two differ only in the remote name they send.
''' </summary>
Public Function FelderLesen(
ByVal Felder As Object, 
ByVal Where As String) As Object
Const sFunctionName As String = "FelderLesen"

Static vVorgabe() As String = {"Felder", "Where"}
Dim vgResult As Object

Try

    ' Felder is typed Object, so a single name and an array both pass through without any check
    ' here.
    vgResult = ClntOrbHelper.fnv_vvvs(Me.CheckRef(), sFunctionName, vVorgabe, Felder, Where)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

Public Function RecordSetLesen(
ByVal Felder As Object, 
ByVal Where As String) As Object
Const sFunctionName As String = "RecordSetLesen"

Static vVorgabe() As String = {"Felder", "Where"}
Dim vgResult As Object

Try

    vgResult = ClntOrbHelper.fnv_vvvs(Me.CheckRef(), sFunctionName, vVorgabe, Felder, Where)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

''' <summary>
''' Read through the Integer helper and written through the Integer-sending one, which Requery also
''' uses.
''' </summary>
Public Property AbsolutePosition() As Integer
Get
Const sPropertyName As String = "get_AbsolutePosition"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Get
Set
Const sPropertyName As String = "put_AbsolutePosition"

Static vVorgabe() As String = {"value"}

Try

  ' value is the implicit Integer parameter of the Set block.
  Call ClntOrbHelper.prc_vl(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' BOF and EOF are two separate remote reads. Testing both costs two calls, and nothing here
''' combines them.
''' </summary>
Public ReadOnly Property BOF() As Boolean
Get
Const sPropertyName As String = "get_BOF"

Static vVorgabe(-1) As String
Dim b_Result As Boolean

Try

    b_Result = ClntOrbHelper.fnb_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return b_Result
End Get
End Property

''' <summary>
''' Count and RowCount go out under different remote names, and nothing in this class relates their
''' values.
''' </summary>
Public ReadOnly Property Count() As Integer
Get
Const sPropertyName As String = "get_Count"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Get
End Property

Public ReadOnly Property EOF() As Boolean
Get
Const sPropertyName As String = "get_EOF"

Static vVorgabe(-1) As String
Dim b_Result As Boolean

Try

    b_Result = ClntOrbHelper.fnb_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return b_Result
End Get
End Property

''' <summary>
''' Boolean, while Updatable, which looks related, comes back as Integer.
''' </summary>
Public ReadOnly Property LockEdits() As Boolean
Get
Const sPropertyName As String = "get_LockEdits"

Static vVorgabe(-1) As String
Dim b_Result As Boolean

Try

    b_Result = ClntOrbHelper.fnb_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return b_Result
End Get
End Property

''' <summary>
''' One of three name getters, with NameConnection and NameRecordSet. Each is a separate String
''' read.
''' </summary>
Public ReadOnly Property NameEnvironment() As String
Get
Const sPropertyName As String = "get_NameEnvironment"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

Public ReadOnly Property NameConnection() As String
Get
Const sPropertyName As String = "get_NameConnection"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

Public ReadOnly Property NameRecordSet() As String
Get
Const sPropertyName As String = "get_NameRecordSet"

Static vVorgabe(-1) As String
Dim s_Result As String

Try

    s_Result = ClntOrbHelper.fns_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return s_Result
End Get
End Property

''' <summary>
''' Single property. Its two float helpers appear nowhere else in this class.
''' </summary>
Public Property PercentPosition() As Single
Get
Const sPropertyName As String = "get_PercentPosition"

Static vVorgabe(-1) As String
Dim f_Result As Single

Try

    f_Result = ClntOrbHelper.fnf_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return f_Result
End Get
Set
Const sPropertyName As String = "put_PercentPosition"

Static vVorgabe() As String = {"value"}

Try

  ' value is the implicit Single parameter of the Set block, passed without conversion.
  Call ClntOrbHelper.prc_vf(Me.CheckRef(),sPropertyName, vVorgabe, value)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Set
End Property

''' <summary>
''' Same Boolean read shape as BOF and EOF.
''' </summary>
Public ReadOnly Property Restartable() As Boolean
Get
Const sPropertyName As String = "get_Restartable"

Static vVorgabe(-1) As String
Dim b_Result As Boolean

Try

    b_Result = ClntOrbHelper.fnb_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return b_Result
End Get
End Property

Public ReadOnly Property RowCount() As Integer
Get
Const sPropertyName As String = "get_RowCount"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Get
End Property

''' <summary>
''' Returned as Integer through the same helper used for counts, not as Boolean like LockEdits and
''' Restartable.
''' </summary>
Public ReadOnly Property Updatable() As Integer
Get
Const sPropertyName As String = "get_Updatable"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sPropertyName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Get
End Property

''' <summary>
''' The number is only returned. Nothing here stores it or passes it to AddNew, so a caller who
''' needs it there must pass it on.
''' </summary>
Public Function NummerZiehen() As Integer
Const sFunctionName As String = "NummerZiehen"

Static vVorgabe(-1) As String
Dim i_Result As Integer

Try

    i_Result = ClntOrbHelper.fnl_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return i_Result
End Function

''' <summary>
''' Edit, Update and Delete each send no arguments and keep an empty Static name array. This class
''' does not enforce any order among them, such as Edit before Update.
''' </summary>
Public Sub Edit() 
Const sFunctionName As String = "Edit"

Static vVorgabe(-1) As String

Try 

    Call ClntOrbHelper.prc_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' nNummer arrives as Nothing when omitted.
''' </summary>
Public Sub AddNew(
Optional ByVal nNummer As Object = Nothing) 
Const sFunctionName As String = "AddNew"

Static vVorgabe() As String = {"nNummer"}

Try 

    ' The name array and the single value line up at index 0, whether or not nNummer was supplied.
    Call ClntOrbHelper.prc_vv(Me.CheckRef(), sFunctionName, vVorgabe, nNummer)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Sends no data of its own. Values set earlier through other members are not repeated here.
''' </summary>
Public Sub Update() 
Const sFunctionName As String = "Update"

Static vVorgabe(-1) As String

Try 

    Call ClntOrbHelper.prc_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' Takes no key, so which record it affects is not decided in this method.
''' </summary>
Public Sub Delete() 
Const sFunctionName As String = "Delete"

Static vVorgabe(-1) As String

Try 

    Call ClntOrbHelper.prc_(Me.CheckRef(), sFunctionName, vVorgabe)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' nZeilen is required. KennungLesen is optional and arrives as Nothing when left out, as in the
''' four MoveFirst to MovePrevious calls.
''' </summary>
Public Sub Move(
ByVal nZeilen As Integer, 
Optional ByVal KennungLesen As Object = Nothing) 
Const sFunctionName As String = "Move"

Static vVorgabe() As String = {"nZeilen", "KennungLesen"}

Try 

    ' nZeilen goes through the Integer-sending variant and KennungLesen as an untyped value. The
    ' name array keeps that order.
    Call ClntOrbHelper.prc_vlvv(Me.CheckRef(), sFunctionName, vVorgabe, nZeilen, KennungLesen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape and differ only in the remote
''' name.
''' </summary>
Public Sub MoveFirst(
Optional ByVal KennungLesen As Object = Nothing) 
Const sFunctionName As String = "MoveFirst"

Static vVorgabe() As String = {"KennungLesen"}

Try 

    Call ClntOrbHelper.prc_vv(Me.CheckRef(), sFunctionName, vVorgabe, KennungLesen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

Public Sub MoveLast(
Optional ByVal KennungLesen As Object = Nothing) 
Const sFunctionName As String = "MoveLast"

Static vVorgabe() As String = {"KennungLesen"}

Try 

    Call ClntOrbHelper.prc_vv(Me.CheckRef(), sFunctionName, vVorgabe, KennungLesen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

Public Sub MoveNext(
Optional ByVal KennungLesen As Object = Nothing) 
Const sFunctionName As String = "MoveNext"

Static vVorgabe() As String = {"KennungLesen"}

Try 

    Call ClntOrbHelper.prc_vv(Me.CheckRef(), sFunctionName, vVorgabe, KennungLesen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

Public Sub MovePrevious(
Optional ByVal KennungLesen As Object = Nothing) 
Const sFunctionName As String = "MovePrevious"

Static vVorgabe() As String = {"KennungLesen"}

Try 

    Call ClntOrbHelper.prc_vv(Me.CheckRef(), sFunctionName, vVorgabe, KennungLesen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' nZeilen is required and sent as Integer. Unlike Move, this call passes no KennungLesen.
''' </summary>
Public Sub Requery(
ByVal nZeilen As Integer) 
Const sFunctionName As String = "Requery"

Static vVorgabe() As String = {"nZeilen"}

Try 

    Call ClntOrbHelper.prc_vl(Me.CheckRef(), sFunctionName, vVorgabe, nZeilen)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
End Sub

''' <summary>
''' sBenutzerKennung is ByRef, and IModul_ModulZuordnung passes it on ByRef, so a change made by the
''' helper reaches the COM caller.
''' </summary>
Public Function ModulZuordnung(
ByRef sBenutzerKennung As String) As Object
Const sFunctionName As String = "ModulZuordnung"

Static vVorgabe() As String = {"sBenutzerKennung"}
Dim vgResult As Object

Try

    ' The string goes in by reference, so sBenutzerKennung may hold a different value after the
    ' call. The Object result is returned as is.
    vgResult = ClntOrbHelper.fnv_rs(Me.CheckRef(), sFunctionName, vVorgabe, sBenutzerKennung)

Catch ex As PCSVBException
    Throw new COMException(ex.p_description, &H800A0000 + ex.number)
End Try
Return vgResult
End Function

    ''' <summary>
    ''' Forwards to PCSObject unchanged. IModul_StringRef reaches the base value through this
    ''' override.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Get
            ' Only forwards. Any checking of the value lives in PCSObject.
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property


    ''' <summary>
    ''' Forwards to PCSObject unchanged. IModul_NoDestroy reaches the base value through this
    ''' override.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Get
            ' Assigning to the property name sets the Get's result, here the base value.
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property

    ''' <summary>
    ''' A slot the server leaves as Nothing becomes 0, an empty string, False or DateTime.MinValue
    ''' through Convert. A value that cannot be converted raises InvalidCastException,
    ''' FormatException or OverflowException, not COMException, because this method has no Try.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Public Function RecordLesen() As Record
        ' An upper bound of 8 gives nine slots, one per ByRef parameter of ModulLesen, in its
        ' order.
        Dim o(8) As Object
        ' Array elements passed ByRef are real references in Visual Basic, so whatever ModulLesen
        ' writes lands in o. An error there arrives as a COMException before any field of the
        ' result is set.
        Me.ModulLesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8))
        ' A fractional number is rounded to even, e.g. 2.5 gives 2. A value outside the Integer
        ' range raises OverflowException.
        RecordLesen.nNummer = Convert.ToInt32(o(0))
        ' A value in the slot that is not a string is formatted with the current culture, so a
        ' Double 1.5 becomes "1,5" under a German culture.
        RecordLesen.sKennung = Convert.ToString(o(1))
        RecordLesen.sBezeichnung = Convert.ToString(o(2))
        RecordLesen.sProgrammName = Convert.ToString(o(3))
        ' A string is accepted only as "True" or "False", in any case. A number counts as True
        ' when it is nonzero.
        RecordLesen.bIsBereitstellenDA = Convert.ToBoolean(o(4))
        RecordLesen.sModulTyp = Convert.ToString(o(5))
        ' Converted to String even if the server sends a number, so any numeric ordering is lost
        ' once it is in the Record.
        RecordLesen.sReihenfolgeAnzeige = Convert.ToString(o(6))
        ' A string date is parsed with the current culture. A Date value passes through unchanged.
        RecordLesen.dModulDatum = Convert.ToDateTime(o(7))
        ' Last slot. If any conversion above throws, the partly filled Record is never returned.
        RecordLesen.sModulVersion = Convert.ToString(o(8))
    End Function

    ''' <summary>
    ''' r.nNummer is never sent, because ModulSchreiben has no number parameter. A Nothing string
    ''' field arrives exactly like an omitted optional argument.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Public Sub RecordSchreiben(ByVal r As Record)
        ' sKennung goes through an Object local, while the remaining fields are widened to Object
        ' at the call itself.
        Dim o As Object = r.sKennung
        ' The Boolean and Date fields are boxed, so they always carry a value. Only the String
        ' fields can arrive as Nothing.
        Me.ModulSchreiben(o, r.sBezeichnung, r.sProgrammName, r.bIsBereitstellenDA, r.sModulTyp, r.sReihenfolgeAnzeige, r.dModulDatum, r.sModulVersion)
    End Sub


    ''' <summary>
    ''' The IModul_ members are Private, so they are reachable only through the interface. Each one
    ''' forwards to the public member, which makes the remote call and maps the errors. Changing a
    ''' public signature means changing the matching IModul_ member and IModul as well.
    ''' </summary>
    Private Function IModul_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IModul.Export
        ' The optional argument's default of Nothing is passed on, so an omitted isStruktur
        ' reaches Export as Nothing.
        Return Me.Export(isStruktur)
    End Function

    Private Sub IModul_Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IModul.Import
        ' vDummy is passed on even when omitted, so Import always sends both values.
        Call Me.Import(vVorgabe, vDummy)
    End Sub

    Private Function IModul_ObjektLeseFelder() As Object Implements IModul.ObjektLeseFelder
        Return Me.ObjektLeseFelder()
    End Function

    Private Function IModul_ObjektSchreibFelder() As Object Implements IModul.ObjektSchreibFelder
        Return Me.ObjektSchreibFelder()
    End Function

    Private Function IModul_ObjektIdentifikationsFelder() As Object Implements IModul.ObjektIdentifikationsFelder
        Return Me.ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The parameters stay ByRef here so values filled by ModulLesen reach the COM caller.
    ''' </summary>
    Private Sub IModul_ModulLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sKennung As Object = Nothing, Optional ByRef sBezeichnung As Object = Nothing, Optional ByRef sProgrammName As Object = Nothing, Optional ByRef bIsBereitstellenDA As Object = Nothing, Optional ByRef sModulTyp As Object = Nothing, Optional ByRef sReihenfolgeAnzeige As Object = Nothing, Optional ByRef dModulDatum As Object = Nothing, Optional ByRef sModulVersion As Object = Nothing) Implements IModul.ModulLesen
        Call Me.ModulLesen(nNummer, sKennung, sBezeichnung, sProgrammName, bIsBereitstellenDA, sModulTyp, sReihenfolgeAnzeige, dModulDatum, sModulVersion)
    End Sub

    Private Sub IModul_ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, Optional ByRef sBenutzerHinzugefügt As Object = Nothing, Optional ByRef sZeitModifiziert As Object = Nothing, Optional ByRef sBenutzerModifiziert As Object = Nothing) Implements IModul.ModifikationsNachweisLesen
        Call Me.ModifikationsNachweisLesen(sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
    End Sub

    Private Sub IModul_ModulSchreiben(Optional ByVal sKennung As Object = Nothing, Optional ByVal sBezeichnung As Object = Nothing, Optional ByVal sProgrammName As Object = Nothing, Optional ByVal bIsBereitstellenDA As Object = Nothing, Optional ByVal sModulTyp As Object = Nothing, Optional ByVal sReihenfolgeAnzeige As Object = Nothing, Optional ByVal dModulDatum As Object = Nothing, Optional ByVal sModulVersion As Object = Nothing) Implements IModul.ModulSchreiben
        ' ByVal in both places, so the COM caller's arguments are not changed by the write.
        Call Me.ModulSchreiben(sKennung, sBezeichnung, sProgrammName, bIsBereitstellenDA, sModulTyp, sReihenfolgeAnzeige, dModulDatum, sModulVersion)
    End Sub

    Private ReadOnly Property IModul_Nummer() As Integer Implements IModul.Nummer
        Get
            ' Each interface read makes the same remote call as the public property, with no
            ' caching in between.
            Return Me.Nummer
        End Get
    End Property

    Private ReadOnly Property IModul_ZeitHinzugefügt() As String Implements IModul.ZeitHinzugefügt
        Get
            Return Me.ZeitHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IModul_BenutzerHinzugefügt() As String Implements IModul.BenutzerHinzugefügt
        Get
            Return Me.BenutzerHinzugefügt
        End Get
    End Property

    Private ReadOnly Property IModul_ZeitModifiziert() As String Implements IModul.ZeitModifiziert
        Get
            Return Me.ZeitModifiziert
        End Get
    End Property

    Private ReadOnly Property IModul_BenutzerModifiziert() As String Implements IModul.BenutzerModifiziert
        Get
            Return Me.BenutzerModifiziert
        End Get
    End Property

    Private Property IModul_Kennung() As String Implements IModul.Kennung
        Get
            Return Me.Kennung
        End Get
        Set(ByVal value As String)
            ' Assigning through the public setter makes the put_Kennung remote call, so a COM
            ' write costs one round trip, the same as a .NET write.
            Me.Kennung = value
        End Set
    End Property

    Private Property IModul_Bezeichnung() As String Implements IModul.Bezeichnung
        Get
            Return Me.Bezeichnung
        End Get
        Set(ByVal value As String)
            Me.Bezeichnung = value
        End Set
    End Property

    Private Property IModul_ProgrammName() As String Implements IModul.ProgrammName
        Get
            Return Me.ProgrammName
        End Get
        Set(ByVal value As String)
            Me.ProgrammName = value
        End Set
    End Property

    Private Property IModul_IsBereitstellenDA() As Boolean Implements IModul.IsBereitstellenDA
        Get
            Return Me.IsBereitstellenDA
        End Get
        Set(ByVal value As Boolean)
            ' The public setter sends the value through the Boolean helper.
            Me.IsBereitstellenDA = value
        End Set
    End Property

    Private Property IModul_ModulTyp() As String Implements IModul.ModulTyp
        Get
            Return Me.ModulTyp
        End Get
        Set(ByVal value As String)
            Me.ModulTyp = value
        End Set
    End Property

    Private Property IModul_ModulDatum() As Date Implements IModul.ModulDatum
        Get
            Return Me.ModulDatum
        End Get
        Set(ByVal value As Date)
            Me.ModulDatum = value
        End Set
    End Property

    Private Property IModul_ModulVersion() As String Implements IModul.ModulVersion
        Get
            Return Me.ModulVersion
        End Get
        Set(ByVal value As String)
            Me.ModulVersion = value
        End Set
    End Property

    Private Property IModul_Feld(ByVal sFeldName As String) As Object Implements IModul.Feld
        Get
            ' Reaches the same Default property that a .NET caller would use with
            ' modul(sFeldName).
            Return Me.Feld(sFeldName)
        End Get
        Set(ByVal value As Object)
            ' Goes through the public setter, so the name is sent before the value here too.
            Me.Feld(sFeldName) = value
        End Set
    End Property

    Private ReadOnly Property IModul_ObjektKennung() As Object Implements IModul.ObjektKennung
        Get
            Return Me.ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IModul_ObjektEintrag() As String Implements IModul.ObjektEintrag
        Get
            Return Me.ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IModul_ObjektKriterien() As Object Implements IModul.ObjektKriterien
        Get
            Return Me.ObjektKriterien
        End Get
    End Property

    Private Function IModul_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IModul.RecordSetAusgabe
        Return Me.RecordSetAusgabe(sFelder)
    End Function

    Private Sub IModul_OpenObject(ByVal sSessionId As String) Implements IModul.OpenObject
        ' The session id is passed as a String and is not checked here.
        Call Me.OpenObject(sSessionId)
    End Sub

    Private Sub IModul_CloseObject() Implements IModul.CloseObject
        Call Me.CloseObject()
    End Sub

    Private Sub IModul_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IModul.OpenRecordSet
        ' All three optional values are passed on, so omitted ones reach OpenRecordSet as Nothing.
        Call Me.OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IModul_CloseRecordSet() Implements IModul.CloseRecordSet
        Call Me.CloseRecordSet()
    End Sub

    Private Function IModul_ObjektLeseFelderAnzahl() As Integer Implements IModul.ObjektLeseFelderAnzahl
        Return Me.ObjektLeseFelderAnzahl()
    End Function

    Private Function IModul_ObjektSchreibFelderAnzahl() As Integer Implements IModul.ObjektSchreibFelderAnzahl
        Return Me.ObjektSchreibFelderAnzahl()
    End Function

    ''' <summary>
    ''' Forwards both directions, passing sFelder unchanged to the indexed property.
    ''' </summary>
    Private Property IModul_RecordSet(ByVal sFelder As Object) As Object Implements IModul.RecordSet
        Set(ByVal value As Object)
            Me.RecordSet(sFelder) = value
        End Set
        Get
            Return Me.RecordSet(sFelder)
        End Get
    End Property

    Private Function IModul_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IModul.Objekt
        Return Me.Objekt(sFelder)
    End Function

    Private ReadOnly Property IModul_Liste() As Object Implements IModul.Liste
        Get
            Return Me.Liste
        End Get
    End Property

    Private Function IModul_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IModul.FeldLesen
        ' Feld stays ByRef along the whole path to the helper.
        Return Me.FeldLesen(Feld, Where)
    End Function

    Private Function IModul_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IModul.FelderLesen
        Return Me.FelderLesen(Felder, Where)
    End Function

    Private Function IModul_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IModul.RecordSetLesen
        Return Me.RecordSetLesen(Felder, Where)
    End Function

    Private Property IModul_AbsolutePosition() As Integer Implements IModul.AbsolutePosition
        Get
            Return Me.AbsolutePosition
        End Get
        Set(ByVal value As Integer)
            ' The value is sent through the public setter's Integer helper.
            Me.AbsolutePosition = value
        End Set
    End Property

    Private ReadOnly Property IModul_BOF() As Boolean Implements IModul.BOF
        Get
            Return Me.BOF
        End Get
    End Property

    Private ReadOnly Property IModul_Count() As Integer Implements IModul.Count
        Get
            Return Me.Count
        End Get
    End Property

    Private ReadOnly Property IModul_EOF() As Boolean Implements IModul.EOF
        Get
            Return Me.EOF
        End Get
    End Property

    Private ReadOnly Property IModul_LockEdits() As Boolean Implements IModul.LockEdits
        Get
            Return Me.LockEdits
        End Get
    End Property

    Private ReadOnly Property IModul_NameEnvironment() As String Implements IModul.NameEnvironment
        Get
            Return Me.NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IModul_NameConnection() As String Implements IModul.NameConnection
        Get
            Return Me.NameConnection
        End Get
    End Property

    Private ReadOnly Property IModul_NameRecordSet() As String Implements IModul.NameRecordSet
        Get
            Return Me.NameRecordSet
        End Get
    End Property

    Private Property IModul_PercentPosition() As Single Implements IModul.PercentPosition
        Get
            Return Me.PercentPosition
        End Get
        Set(ByVal value As Single)
            ' Passes the Single value on, without conversion.
            Me.PercentPosition = value
        End Set
    End Property

    Private ReadOnly Property IModul_Restartable() As Boolean Implements IModul.Restartable
        Get
            Return Me.Restartable
        End Get
    End Property

    Private ReadOnly Property IModul_RowCount() As Integer Implements IModul.RowCount
        Get
            Return Me.RowCount
        End Get
    End Property

    Private ReadOnly Property IModul_Updatable() As Integer Implements IModul.Updatable
        Get
            Return Me.Updatable
        End Get
    End Property

    Private Function IModul_NummerZiehen() As Integer Implements IModul.NummerZiehen
        Return Me.NummerZiehen()
    End Function

    Private Sub IModul_Edit() Implements IModul.Edit
        Call Me.Edit()
    End Sub

    Private Sub IModul_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IModul.AddNew
        ' When the COM caller leaves out nNummer, AddNew still receives it, as Nothing.
        Call Me.AddNew(nNummer)
    End Sub

    Private Sub IModul_Update() Implements IModul.Update
        Call Me.Update()
    End Sub

    Private Sub IModul_Delete() Implements IModul.Delete
        Call Me.Delete()
    End Sub

    Private Sub IModul_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IModul.Move
        ' nZeilen is required on both the interface member and the public member, so COM callers
        ' cannot omit it.
        Call Me.Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IModul_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IModul.MoveFirst
        Call Me.MoveFirst(KennungLesen)
    End Sub

    Private Sub IModul_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IModul.MoveLast
        Call Me.MoveLast(KennungLesen)
    End Sub

    Private Sub IModul_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IModul.MoveNext
        Call Me.MoveNext(KennungLesen)
    End Sub

    Private Sub IModul_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IModul.MovePrevious
        Call Me.MovePrevious(KennungLesen)
    End Sub

    Private Sub IModul_Requery(ByVal nZeilen As Integer) Implements IModul.Requery
        Call Me.Requery(nZeilen)
    End Sub

    Private Function IModul_ModulZuordnung(ByRef sBenutzerKennung As String) As Object Implements IModul.ModulZuordnung
        ' Passes the ByRef string straight through to the public member.
        Return Me.ModulZuordnung(sBenutzerKennung)
    End Function

    Private Property IModul_StringRef() As String Implements IModul.StringRef
        Get
            ' Reads the override above, which in turn reads PCSObject's value.
            Return Me.StringRef
        End Get
        Set(ByVal value As String)
            Me.StringRef = value
        End Set
    End Property

    Private Property IModul_NoDestroy() As Boolean Implements IModul.NoDestroy
        Get
            Return Me.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            ' Writes through the override, so the value ends up in the base class.
            Me.NoDestroy = value
        End Set
    End Property

End Class
