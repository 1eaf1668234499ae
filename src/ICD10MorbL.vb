' Wraps a remote table of records with the fields Nummer, MorbLCode and MorbLTi as a COM-callable
' class. Every member that touches data has no logic of its own. It passes CheckRef, an operation
' name, a static array of parameter names and its arguments to a ClntOrbHelper routine, then
' returns or writes back what that routine yields. Cursor moves, record-set queries, field access
' and edit, add, update and delete all go this way, so row and cursor state is not held in this
' class. Each forwarding member turns a PCSVBException into a COMException, no call order is
' checked here, and the nested Record structure gives .NET callers a typed view of one row.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None and ComDefaultInterface, COM clients see only the members of
''' IICD10MorbL, not a generated class interface. The ProgId and Guid are what COM registration
''' records, so changing either breaks clients already bound to them.
''' </summary>
<Global.System.Runtime.InteropServices.ComVisible(True), _
 Global.System.Runtime.InteropServices.ProgId("PriteRia.ICD10MorbL"), _
 Global.System.Runtime.InteropServices.Guid("3F8E38CE-BC8C-553C-ACE9-849BBD371666"), _
 Global.System.Runtime.InteropServices.ClassInterface(ClassInterfaceType.None), _
 Global.System.Runtime.InteropServices.ComDefaultInterface(GetType(IICD10MorbL))> _
Public NotInheritable Class ICD10MorbL
    Inherits IXRORIOObject
    Implements IICD10MorbL
    
    ''' <summary>
    ''' getId returns this constant unchanged on every call, so editing it changes the identity
    ''' every caller sees.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/ICD10MorbL:1.0"
    ''' <summary>
    ''' Backing value for ClassName. It is a literal and is not taken from GetType, so renaming the
    ''' class leaves it unchanged.
    ''' </summary>
    Private Const _sClassName As String = "ICD10MorbL"

    ' Returns the Type-id
    Overrides Function getId() As String
        Return sTypeId
    End Function

    ' Returns the name of the Class
    Protected Overrides ReadOnly Property ClassName() As String
        Get 
            Return _sClassName
        End Get
    End Property

    ' Freie Tabellen können leider nicht definiert werden
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function Export( _
                   Optional ByVal isStruktur As object = Nothing) As object Implements IICD10MorbL.Export 
        ' A Static local in an instance method is set up once per instance and reused on later
        ' calls, so the array is not rebuilt each time. Its entries must stay in the same order as
        ' the arguments passed after it.
        Static sNames() As String = {"isStruktur"}
        Try 
            ' isStruktur is forwarded as is, and is Nothing when omitted. The helper's result
            ' becomes the return value.
            Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sNames, isStruktur)
        Catch ex As PCSVBException 
            ' Only PCSVBException is translated. The new COMException takes p_description as its
            ' message and an HRESULT formed by adding ex.number to a fixed base: number 5 gives
            ' -2146828288 + 5 = -2146828283. The original exception is not attached as the inner
            ' exception, and every other exception type passes through unchanged.
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Freie Tabellen, bei denen der Wert hinzugefügt oder ersetzt wird,
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub Import( _
                   ByVal vVorgabe As Object, _
                   Optional ByVal vDummy As Object = Nothing) Implements IICD10MorbL.Import 
        ' Both names are always sent, so vDummy travels as Nothing when the caller leaves it out.
        Static sNames() As String = {"vVorgabe", "vDummy"}
        Try 
            ' The operation name sent is "_Import", with a leading underscore, not the member
            ' name. The helper receives this string as written.
            ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Freie Tabellen - Liest die Felder der Tabelle
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function ObjektLeseFelder() As object Implements IICD10MorbL.ObjektLeseFelder 
        ' An empty names array goes with a call that has no arguments; the helper still receives
        ' the array.
        Static sNames() As String = {}
        Try 
            ' The remote result is returned typed only as Object, so callers must inspect its
            ' shape themselves.
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Freie Tabellen - Liest die Felder der Tabelle
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function ObjektSchreibFelder() As object Implements IICD10MorbL.ObjektSchreibFelder 
        Static sNames() As String = {}
        Try 
            ' This has the same shape as ObjektLeseFelder and differs only in the operation name
            ' sent.
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Freie Tabellen - Liest die Identifikationsfelder der Tabelle
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function ObjektIdentifikationsFelder() As object Implements IICD10MorbL.ObjektIdentifikationsFelder 
        Static sNames() As String = {}
        Try 
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Liest einen Datensatz außer dem Record von der DB
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub ICD10_MorbiditätsListeLesen(Optional ByRef Nummer As Object = Nothing, _
                   Optional ByRef MorbLCode As Object = Nothing, _
                   Optional ByRef MorbLTi As Object = Nothing) Implements IICD10MorbL.ICD10_MorbiditätsListeLesen 
        ' All three parameters are Optional ByRef, so values the helper writes reach the caller's
        ' variables. An omitted argument is passed as a temporary, and whatever is written into it
        ' is lost.
        Static sNames() As String = {"Nummer", "MorbLCode", "MorbLTi"}
        Try 
            ' The remote name spells the umlaut as "ae", while the member name keeps "ä". The
            ' string is what gets sent, so renaming the VB member does not change the call.
            ClntOrbHelper.prc_rvrvrv(CheckRef,"ICD10_MorbiditaetsListeLesen", sNames,Nummer,MorbLCode,MorbLTi)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Schreibt einen Datensatz außer dem Record
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub ICD10_MorbiditätsListeSchreiben(Optional ByRef Nummer As Object = Nothing, _
                   Optional ByVal MorbLCode As Object = Nothing, _
                   Optional ByVal MorbLTi As Object = Nothing) Implements IICD10MorbL.ICD10_MorbiditätsListeSchreiben 
        ' Only Nummer is ByRef, so a value the helper writes into it reaches the caller. MorbLCode
        ' and MorbLTi go one way only.
        Static sNames() As String = {"Nummer", "MorbLCode", "MorbLTi"}
        Try 
            ' The argument order Nummer, MorbLCode, MorbLTi matches sNames and the read call, and
            ' RecordLesen and RecordSchreiben rely on it.
            ClntOrbHelper.prc_rvvvvv(CheckRef,"ICD10_MorbiditaetsListeSchreiben", sNames,Nummer,MorbLCode,MorbLTi)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Name ist der Primaerschluessel
    ReadOnly Property Nummer() As Integer Implements IICD10MorbL.Nummer 
        Get 
            Static sNames() As String = {}
            Try 
                ' CType converts the helper's Object result to Integer. A value too large for
                ' Integer raises OverflowException, and one that cannot convert raises
                ' InvalidCastException. Neither is a PCSVBException, so neither is translated by
                ' the Catch below.
                Nummer = CType(ClntOrbHelper.fnl_(CheckRef,"get_Nummer", sNames), Integer)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ' Liest oder setzt ein Feld
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Default Property [Feld](ByVal sFeldName As String) As Object Implements IICD10MorbL.Feld
        Get 
            Static sNames() As String = {"sFeldName"}
            Try 
                ' sFeldName is the only named argument, and the field's value comes back as
                ' Object.
                [Feld] = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sNames,sFeldName)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        end Get
        Set
            Static sNames() As String = {"sFeldName", "value"}
            Try 
                ' The new value goes out under the name "value", next to the field name. Because
                ' the property is Default, obj("X") = y in VB ends up here.
                ClntOrbHelper.prc_vsvv(CheckRef,"put_Feld", sNames,sFeldName,Value)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ' Schlüssel
    ReadOnly Property ObjektKennung() As Object Implements IICD10MorbL.ObjektKennung 
        Get 
            Static sNames() As String = {}
            Try 
                ' Only a get_ call is forwarded; this class has no put counterpart for the key.
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sNames)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ' Anzeigetext
    ReadOnly Property ObjektEintrag() As String Implements IICD10MorbL.ObjektEintrag 
        Get 
            Static sNames() As String = {}
            Try 
                ' This uses a helper routine that yields a String directly, so no CType is
                ' applied, unlike Nummer.
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ' Datenfelder
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    ReadOnly Property ObjektKriterien() As Object Implements IICD10MorbL.ObjektKriterien 
        Get 
            Static sNames() As String = {}
            Try 
                ' Nothing is cached locally, so every read of this property makes a fresh remote
                ' call.
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ' Setzt die Werte aus dem Record der Struktur zurück
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function RecordSetAusgabe( _
                   Optional ByVal sFelder As object = Nothing) As object Implements IICD10MorbL.RecordSetAusgabe 
        Static sNames() As String = {"sFelder"}
        Try 
            ' When sFelder is omitted, the helper receives Nothing for it.
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function


    ' Öffnet das Objekt (in diesem Fall den Bestand-Datensatz)
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub OpenObject(ByVal sSessionId As String) Implements IICD10MorbL.OpenObject 
        Static sNames() As String = {"sSessionId"}
        Try 
            ' The session id is a String passed by value. Nothing here checks that it is non-empty
            ' or that the object is not already open.
            ClntOrbHelper.prc_vs(CheckRef,"OpenObject", sNames,sSessionId)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Soll unbedingt vor dem Freigeben aufgerufen werden
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub CloseObject() Implements IICD10MorbL.CloseObject 
        Static sNames() As String = {}
        Try 
            ' No local flag records whether the object is open, so repeated calls each go to the
            ' helper.
            ClntOrbHelper.prc_(CheckRef,"CloseObject", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Öffnet den Record-Set aufgrund der Bedingung
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub OpenRecordSet( _
                   Optional ByVal sWhere As object = Nothing, _
                   Optional ByVal sSortedBy As object = Nothing, _
                   Optional ByVal bNoReadFirst As object = Nothing) Implements IICD10MorbL.OpenRecordSet 
        Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try 
            ' All three options default to Nothing and are sent in the order where, sort,
            ' no-read-first. bNoReadFirst is typed Object, so a Boolean is boxed rather than
            ' validated here.
            ClntOrbHelper.prc_vvvvvv(CheckRef,"OpenRecordSet", sNames,sWhere,sSortedBy,bNoReadFirst)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Löscht das Record-Set Result
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub CloseRecordSet() Implements IICD10MorbL.CloseRecordSet 
        Static sNames() As String = {}
        Try 
            ' Forwarded without arguments. EOF, RowCount and AbsolutePosition read afterwards come
            ' from the helper, not from this class.
            ClntOrbHelper.prc_(CheckRef,"CloseRecordSet", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Liest oder setzt ein Feld oder Record-set Tabelle... anhand von Suchkriterien
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions]
    Property RecordSet( _
                   ByVal sFelder As object) As object Implements IICD10MorbL.RecordSet
        Set
            Static sNames() As String = {"sFelder", "value"}
            Try 
                ' put_RecordSet receives sFelder and the assigned value under the names "sFelder"
                ' and "value". The setter appears before the getter, but VB binds each accessor on
                ' its own, so the order does not matter.
                ClntOrbHelper.prc_vvvv(CheckRef,"put_RecordSet", sNames,sFelder,Value)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get 
            Static sNames() As String = {"sFelder"}
            Try 
                ' The getter sends only sFelder, so a read and a write with the same sFelder are
                ' two independent remote calls.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sNames,sFelder)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        end Get
    End Property

    ' Liest den kompletten Record als Struktur komplett in den Puffer
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function Objekt( _
                   Optional ByVal sFelder As object = Nothing) As object Implements IICD10MorbL.Objekt 
        Static sNames() As String = {"sFelder"}
        Try 
            ' This follows the same single optional argument pattern as Export and
            ' RecordSetAusgabe, under the operation name Objekt.
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", sNames, sFelder)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function


    ' Liste der Objektschlüssel zurückgeben
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions]
    ' Besser als fkt_... kann keine Liste der Schlüssel zurückgeben... 
    ReadOnly Property Liste() As Object Implements IICD10MorbL.Liste 
        Get 
            Static sNames() As String = {}
            Try 
                ' With no parameters, the result depends only on the state behind CheckRef, and
                ' each read is a separate call.
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", sNames)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ' Liest ein Feld anhand von Suchkriterien
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    ' Der Parameter vor Felder gibt den tabellen-Indize selects Suchkriterien 
    Function FeldLesen(ByRef Feld As string,  _
                   ByVal Where As String) As object Implements IICD10MorbL.FeldLesen 
        Static sNames() As String = {"Feld", "Where"}
        Try 
            ' Feld is a ByRef String, so the helper can replace the caller's field-name variable.
            ' Where goes by value, and the field's value comes back as the function result.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sNames, Feld,Where)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function


    ' Liest die Struktur ab Position anhand von Suchkriterien
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    ' Der Parameter vor Felder gibt den tabellen-Indize, 
    '               Feldname selects wie bei View, selects Suchkriterien als einzelne Namen
    Function FelderLesen( _
                   ByVal Felder As Object, _
                   ByVal Where As String) As object Implements IICD10MorbL.FelderLesen 
        Static sNames() As String = {"Felder", "Where"}
        Try 
            ' Felder is Object, so whatever it holds is passed through untouched, while Where
            ' stays a String.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sNames, Felder,Where)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function


    ' Liest eine Tabelle ab Position anhand von Suchkriterien
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function RecordSetLesen( _
                   ByVal Felder As Object, _
                   ByVal Where As String) As object Implements IICD10MorbL.RecordSetLesen 
        Static sNames() As String = {"Felder", "Where"}
        Try 
            ' The forwarding is identical to FelderLesen; only the operation name RecordSetLesen
            ' differs.
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sNames, Felder,Where)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Setzt oder liest die Cursor-Position als Relation zur gesamten Anzahl der Treffer
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Property AbsolutePosition() As Integer Implements IICD10MorbL.AbsolutePosition
        Get 
            Static sNames() As String = {}
            Try 
                ' Converted to Integer by the same CType step as Nummer, with the same
                ' untranslated cast and overflow failures.
                AbsolutePosition = CType(ClntOrbHelper.fnl_(CheckRef,"get_AbsolutePosition", sNames), Integer)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        end Get
        Set
            Static sNames() As String = {"value"}
            Try 
                ' The new position goes out under the single name "value". No range check is made
                ' here, so any Integer, including 0 or a negative one, reaches the helper.
                ClntOrbHelper.prc_vl(CheckRef,"put_AbsolutePosition", sNames,Value)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ' Liegt der Cursor auf dem letzten Datensatz
    ReadOnly Property EOF() As Boolean Implements IICD10MorbL.EOF 
        Get 
            Static sNames() As String = {}
            Try 
                ' CType to Boolean also accepts numbers: a returned 0 becomes False and any other
                ' number becomes True.
                EOF = CType(ClntOrbHelper.fnb_(CheckRef,"get_EOF", sNames), Boolean)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

     ' Liest die Anzahl der Treffer
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    ReadOnly Property RowCount() As Integer Implements IICD10MorbL.RowCount 
        Get 
            Static sNames() As String = {}
            Try 
                ' Each read is a remote call. A For loop evaluates its bound once, but a While
                ' condition that uses RowCount calls the helper on every pass.
                RowCount = CType(ClntOrbHelper.fnl_(CheckRef,"get_RowCount", sNames), Integer)
            Catch ex As PCSVBException 
                Throw New COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property


    ' Zieht die naechste Name
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Function NummerZiehen() As integer Implements IICD10MorbL.NummerZiehen 
        Static sNames() As String = {}
        Try 
            ' Each call asks the helper again, so two calls return whatever two separate remote
            ' calls produce.
            NummerZiehen = CType(ClntOrbHelper.fnl_(CheckRef,"NummerZiehen", sNames), Integer)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ' Bearbeitung eines Objektes beginnen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub Edit() Implements IICD10MorbL.Edit 
        Static sNames() As String = {}
        Try 
            ' No local edit mode is tracked, so nothing here checks that Edit or AddNew came
            ' before Update.
            ClntOrbHelper.prc_(CheckRef,"Edit", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ' Schreibt den Record Entity in die Datenbank
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Overloads Sub AddNew( _
                   Optional ByVal Nummer As object = Nothing) Implements IICD10MorbL.AddNew 
        Static sNames() As String = {"Nummer"}
        Try 
            ' Nummer is boxed as Object and sent as Nothing when omitted.
            ClntOrbHelper.prc_vv(CheckRef,"AddNew", sNames,Nummer)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ' Record schreiben
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions,
    '                                            ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Overloads Sub Update() Implements IICD10MorbL.Update 
        Static sNames() As String = {}
        Try 
            ' Like Edit, this is forwarded with no arguments, here under the operation name
            ' Update.
            ClntOrbHelper.prc_(CheckRef,"Update", sNames)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ' Löscht den Datensatz
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub Delete( _
                   Optional ByVal Nummer As object = Nothing) Implements IICD10MorbL.Delete 
        Static sNames() As String = {"Nummer"}
        Try 
            ' This has the same shape as AddNew: one optional Nummer, sent as Nothing when
            ' omitted.
            ClntOrbHelper.prc_vv(CheckRef,"Delete", sNames,Nummer)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ' Zeilenweise im Record-Set weitergehen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub Move(ByVal nZeilen As Integer,  _
                   Optional ByVal KennungLesen As object = Nothing) Implements IICD10MorbL.Move 
        Static sNames() As String = {"nZeilen", "KennungLesen"}
        Try 
            ' nZeilen is a typed Integer, while KennungLesen is Object. The sign and size of
            ' nZeilen are not checked, so -1 or 0 reaches the helper unchanged.
            ClntOrbHelper.prc_vlvv(CheckRef,"Move", sNames,nZeilen,KennungLesen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Ersten Record der Selektion lesen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub MoveFirst( _
                   Optional ByVal KennungLesen As object = Nothing) Implements IICD10MorbL.MoveFirst 
        Static sNames() As String = {"KennungLesen"}
        Try 
            ' MoveFirst, MoveLast, MoveNext and MovePrevious differ only in the operation name.
            ' Each sends KennungLesen, which is Nothing when omitted.
            ClntOrbHelper.prc_vv(CheckRef,"MoveFirst", sNames,KennungLesen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Letzten Record der Selektion lesen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub MoveLast( _
                   Optional ByVal KennungLesen As object = Nothing) Implements IICD10MorbL.MoveLast 
        Static sNames() As String = {"KennungLesen"}
        Try 
            ClntOrbHelper.prc_vv(CheckRef,"MoveLast", sNames,KennungLesen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Naechsten Record der Selektion lesen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub MoveNext( _
                   Optional ByVal KennungLesen As object = Nothing) Implements IICD10MorbL.MoveNext 
        Static sNames() As String = {"KennungLesen"}
        Try 
            ClntOrbHelper.prc_vv(CheckRef,"MoveNext", sNames,KennungLesen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ' Vorigen Record der Selektion lesen
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub MovePrevious( _
                   Optional ByVal KennungLesen As object = Nothing) Implements IICD10MorbL.MovePrevious 
        Static sNames() As String = {"KennungLesen"}
        Try 
            ClntOrbHelper.prc_vv(CheckRef,"MovePrevious", sNames,KennungLesen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

     ' Neu selektieren
    '                              [ Exceptions: ICD10MorbiditätenL.ICD10MorbiditätenLExceptions ]
    Sub Requery(ByVal nZeilen As Integer) Implements IICD10MorbL.Requery 
        Static sNames() As String = {"nZeilen"}
        Try 
            ' nZeilen is sent under its own name, and no cursor position or count is reset locally
            ' before the call.
            ClntOrbHelper.prc_vl(CheckRef,"Requery", sNames,nZeilen)
        Catch ex As PCSVBException 
            Throw New COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ' Stringreferenz von VB
    Overrides Property StringRef() As String Implements IICD10MorbL.StringRef
        Get
           ' Delegates to the base class, with no remote call and no exception translation.
           Return MyBase.stringRef
        End Get
        Set (ByVal Value As String)
            ' The value is stored through the base property, so StringRef and the base member
            ' always share one value.
            MyBase.StringRef = Value
        End Set
    End Property

    ' Keine automatische Zerstoerung (fuer COM)
    Overrides Property NoDestroy() As Boolean Implements IICD10MorbL.NoDestroy
        Get
           ' This is the same pass-through as StringRef. Through the Overrides, IICD10MorbL
           ' callers and base-class callers read the same flag.
           Return MyBase.NoDestroy
        End Get
        Set (ByVal Value As Boolean)
            MyBase.noDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' ComVisible(False) keeps Record off the COM surface. Serializable lets the structure be
    ''' serialised only if the values in its three Object fields are serialisable themselves.
    ''' </summary>
    <Serializable(), System.Runtime.InteropServices.ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' The fields are Object and follow the parameter order of the read and write calls.
        ''' </summary>
        Public Nummer As Object
        Public MorbLCode As Object
        Public MorbLTi As Object
    End Structure

    ''' <summary>
    ''' Reads the current row into a Record by calling ICD10_MorbiditätsListeLesen.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Public Function RecordLesen() As Record
        ' objekt(2) creates three elements, indexes 0 to 2, one per field.
        Dim objekt(2) As Object
        ' Array elements are variables, so passing them ByRef lets the helper's output land
        ' directly in objekt. Any PCSVBException has already been turned into a COMException by
        ' the time it reaches this method.
        ICD10_MorbiditätsListeLesen(objekt(0),objekt(1),objekt(2))
        ' The elements are copied in the same order they were filled: 0 Nummer, 1 MorbLCode, 2
        ' MorbLTi.
        RecordLesen.Nummer = objekt(0)
        RecordLesen.MorbLCode = objekt(1)
        RecordLesen.MorbLTi = objekt(2)
    End Function

    ''' <summary>
    ''' r is passed by value, so this write never changes the caller's Record.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisible(False)> Sub RecordSchreiben(r as Record)
        Dim objekt As Object
        ' Nummer is copied into a local because the write takes it ByRef. Any value written back
        ' lands in objekt and is dropped when the method returns.
        objekt = r.Nummer
        ICD10_MorbiditätsListeSchreiben(objekt,r.MorbLCode,r.MorbLTi)
    End Sub

End Class
