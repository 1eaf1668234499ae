' Exposes a COM-visible class in which every operation forwards to ClntOrbHelper, passing the
' reference from CheckRef(), a member name and a static array of parameter names, then returns or
' writes back whatever that call produces. Each member wraps its call in the same Try block, which
' turns a PCSVBException into a COMException carrying &H800A0000 plus the exception's number as
' its HRESULT. The class holds no fields beyond two constants and per-method Static name arrays,
' so any open object, open set or current row exists only behind CheckRef(). The members cover
' record reading and writing, field access by name, set navigation and opening and closing.
' RecordLesen and RecordSchreiben are hidden from COM and pack the thirteen-value read and write
' calls into the Record structure.
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None together with ComDefaultInterface means COM clients reach this class
''' only through IDateiGruppenTyp. The Guid and ProgId are the values COM registration records, so
''' changing either one breaks clients bound to the old values. NotInheritable fixes the set of
''' overrides to the ones below.
''' </summary>
<ComVisible(True), Guid("350CB9FA-0892-5F04-A85C-DE80B4581592"), ProgId("PriteRia.DateiGruppenTyp"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IDateiGruppenTyp))> Public NotInheritable Class DateiGruppenTyp
		Inherits PCSObject
		Implements IDateiGruppenTyp
	
	''' <summary>
	''' Type id that getId reports; as a constant it is the same string for every instance.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/DateiGruppenTyp:1.0"
	''' <summary>
	''' Value behind the ClassName override.
	''' </summary>
	Private Const _sClassName As String = "DateiGruppenTyp"
	
	''' <summary>
	''' Overrides the PCSObject member so that it reports sTypeId and depends on no instance state.
	''' </summary>
	Public Overrides Function getId() As String 
        Return sTypeId
    End Function
    
    ''' <summary>
    ''' Overrides the PCSObject member with the fixed class name.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property
	
	
	''' <summary>
	''' Forwards isStruktur unchanged, and Nothing when the caller omits it. The result is whatever
	''' the helper call returns, typed only as Object.
	''' </summary>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IDateiGruppenTyp.Export
		Const sFUNCTIONNAME As String = "Export"
		' A Static local in an instance method is built once per instance and reused on every
		' call. Its entries name the forwarded arguments in the order they are passed, so a new
		' parameter needs its name added at the same position.
		Static saVarNames () As String = { "isStruktur" }
		Try
            Export = ClntOrbHelper.fnv_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, isStruktur)
        Catch ex As PCSVBException
            ' Maps the error into the COM range. The hex literal is read as the Integer
            ' -2146828288, so an ex.number of 91 gives -2146828197, which is &H800A005B. Only
            ' PCSVBException is translated; any other exception leaves the method as it was
            ' thrown.
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Unlike the other members, this one sends the literal name "_Import" rather than a constant
	''' matching the method's own name. vDummy is forwarded like any other argument and is sent as
	''' Nothing when omitted.
	''' </summary>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IDateiGruppenTyp.Import
		Static saVarNames () As String = { "vVorgabe", "vDummy" }
		Try
            Call ClntOrbHelper.prc_vvvv (CheckRef (), "_Import",  saVarNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Takes no arguments, so only the reference and the name are sent. Each call goes out anew,
	''' and nothing is cached.
	''' </summary>
	Public Function ObjektLeseFelder() As Object Implements IDateiGruppenTyp.ObjektLeseFelder
		Const sFUNCTIONNAME As String = "ObjektLeseFelder"
		' Empty because no arguments are forwarded; the same holds for every member below whose
		' name array is empty.
		Static saVarNames () As String = {}
		Try
            ObjektLeseFelder = ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Same call shape as ObjektLeseFelder; only the member name sent differs.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object Implements IDateiGruppenTyp.ObjektSchreibFelder
		Const sFUNCTIONNAME As String = "ObjektSchreibFelder"
		Static saVarNames () As String = {}
		Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Same call shape as ObjektLeseFelder; only the member name sent differs.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object Implements IDateiGruppenTyp.ObjektIdentifikationsFelder
		Const sFUNCTIONNAME As String = "ObjektIdentifikationsFelder"
		Static saVarNames () As String = {}
		Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
    ''' <summary>
    ''' All thirteen parameters are ByRef, so values the helper places in them reach the caller's
    ''' variables. An omitted parameter is bound to a hidden temporary, and its result is dropped.
    ''' The method has no Implements clause, so it is not part of IDateiGruppenTyp. RecordLesen
    ''' depends on this parameter order.
    ''' </summary>
    Public Sub DateiGruppenTypLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef Beschreibung As Object = Nothing, Optional ByRef GesetzesVorlageNr As Object = Nothing, Optional ByRef VersandEinheitsTyp As Object = Nothing, Optional ByRef Verzeichnis As Object = Nothing, Optional ByRef Muster As Object = Nothing, Optional ByRef SatzEnde As Object = Nothing, Optional ByRef Zeichencode As Object = Nothing, Optional ByRef VerfahrenNr As Object = Nothing, Optional ByRef Richtung As Object = Nothing, Optional ByRef TestDaten As Object = Nothing, Optional ByRef TransfernummerGruppe As Object = Nothing)
		Const sFUNCTIONNAME As String = "DateiGruppenTypLesen"
		' Listed in the same order as the parameters and as the fields of Record. The three must
		' stay aligned, or values land in the wrong names.
		Static saVarNames () As String = { "Nummer", "Typ", "Beschreibung", "GesetzesVorlageNr", "VersandEinheitsTyp", "Verzeichnis", "Muster", "SatzEnde", "Zeichencode", "VerfahrenNr", "Richtung", "TestDaten", "TransfernummerGruppe" }
		Try
            ' The arguments follow saVarNames position for position; reordering either one alone
            ' mislabels every later value.
            Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrv (CheckRef (), sFUNCTIONNAME,  saVarNames, Nummer, Typ, Beschreibung, GesetzesVorlageNr, VersandEinheitsTyp, Verzeichnis, Muster, SatzEnde, Zeichencode, VerfahrenNr, Richtung, TestDaten, TransfernummerGruppe)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' Same ByRef pattern as DateiGruppenTypLesen, for four values, and this one is part of the
    ''' interface. Pass variables only for the values you want back.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IDateiGruppenTyp.ModifikationsNachweisLesen 
		Const sFUNCTIONNAME As String = "ModifikationsNachweisLesen"
		Static saVarNames () As String = { "ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert" }
		Try
            Call ClntOrbHelper.prc_rvrvrvrv (CheckRef (), sFUNCTIONNAME,  saVarNames, ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' Only Nummer is ByRef, so it is the one argument that can carry a value back; the other
    ''' twelve are copied in. RecordSchreiben returns whatever Nummer holds after this call.
    ''' </summary>
    Public Sub DateiGruppenTypSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal Beschreibung As Object = Nothing, Optional ByVal GesetzesVorlageNr As Object = Nothing, Optional ByVal VersandEinheitsTyp As Object = Nothing, Optional ByVal Verzeichnis As Object = Nothing, Optional ByVal Muster As Object = Nothing, Optional ByVal SatzEnde As Object = Nothing, Optional ByVal Zeichencode As Object = Nothing, Optional ByVal VerfahrenNr As Object = Nothing, Optional ByVal Richtung As Object = Nothing, Optional ByVal TestDaten As Object = Nothing, Optional ByVal TransfernummerGruppe As Object = Nothing)
		Const sFUNCTIONNAME As String = "DateiGruppenTypSchreiben"
		' Must match the parameter order exactly, as in DateiGruppenTypLesen, because both methods
		' share the Record layout.
		Static saVarNames () As String = { "Nummer", "Typ", "Beschreibung", "GesetzesVorlageNr", "VersandEinheitsTyp", "Verzeichnis", "Muster", "SatzEnde", "Zeichencode", "VerfahrenNr", "Richtung", "TestDaten", "TransfernummerGruppe" }
		Try
            Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvv (CheckRef (), sFUNCTIONNAME,  saVarNames, Nummer, Typ, Beschreibung, GesetzesVorlageNr, VersandEinheitsTyp, Verzeichnis, Muster, SatzEnde, Zeichencode, VerfahrenNr, Richtung, TestDaten, TransfernummerGruppe)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Each read makes a new helper call; the Integer is not stored in this class.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IDateiGruppenTyp.Nummer
		Get
			Const sFUNCTIONNAME As String = "get_Nummer"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnl_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' This is the default property, so obj("Name") reads a field by name and obj("Name") = x
	''' writes one. The getter sends only the name as get_Feld. The setter sends the name followed
	''' by the new value as put_Feld.
	''' </summary>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IDateiGruppenTyp.Feld
		Get
			Const sFUNCTIONNAME As String = "get_Feld"
			Static saVarNames () As String = { "sFeldName" }
			Try
                Return ClntOrbHelper.fnv_vs (CheckRef (), sFUNCTIONNAME,  saVarNames, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get

		Set(ByVal Value As Object)
			Const sFUNCTIONNAME As String = "put_Feld"
			' Lists sFeldName before the value, matching the argument order of the call below.
			Static saVarNames As String() = { "sFeldName", "value" }
			Try
                Call ClntOrbHelper.prc_vsvv (CheckRef (), sFUNCTIONNAME,  saVarNames, sFeldName, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Set
	End Property
	
	
	''' <summary>
	''' Read-only; every access makes a fresh call under the get_ name and returns the result as
	''' Object.
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements IDateiGruppenTyp.ObjektKennung
		Get
			Const sFUNCTIONNAME As String = "get_ObjektKennung"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' Same pattern as ObjektKennung, but the result is typed as String.
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements IDateiGruppenTyp.ObjektEintrag
		Get
			Const sFUNCTIONNAME As String = "get_ObjektEintrag"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fns_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' Same pattern as ObjektKennung; the result is returned as Object.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object Implements IDateiGruppenTyp.ObjektKriterien
		Get
			Const sFUNCTIONNAME As String = "get_ObjektKriterien"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' sFelder is an Object rather than a String, so any value, or Nothing when omitted, passes
	''' through without a check here.
	''' </summary>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiGruppenTyp.RecordSetAusgabe 
		Const sFUNCTIONNAME As String = "RecordSetAusgabe"
		Static saVarNames () As String = { "sFelder" }
		Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Sends the session id as its only argument. CloseObject is the matching call, but nothing in
	''' this class enforces that order.
	''' </summary>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IDateiGruppenTyp.OpenObject
		Const sFUNCTIONNAME As String = "OpenObject"
		Static saVarNames () As String = { "sSessionId" }
		Try
            Call ClntOrbHelper.prc_vs (CheckRef (), sFUNCTIONNAME,  saVarNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Sends no arguments; it relies entirely on the reference CheckRef() supplies.
	''' </summary>
	Public Sub CloseObject() Implements IDateiGruppenTyp.CloseObject
		Const sFUNCTIONNAME As String = "CloseObject"
		Static saVarNames () As String = {}
		Try
            Call ClntOrbHelper.prc_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' All three arguments are optional Objects and are sent as Nothing when omitted. bNoReadFirst
    ''' is not typed Boolean, so any value passes through unchecked. CloseRecordSet is its
    ''' counterpart.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IDateiGruppenTyp.OpenRecordSet 
		Const sFUNCTIONNAME As String = "OpenRecordSet"
		Static saVarNames () As String = { "sWhere", "sSortedBy", "bNoReadFirst" }
		Try
            Call ClntOrbHelper.prc_vvvvvv (CheckRef (), sFUNCTIONNAME,  saVarNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Counterpart of OpenRecordSet. Like CloseObject, it sends only the reference and the name.
	''' </summary>
	Public Sub CloseRecordSet() Implements IDateiGruppenTyp.CloseRecordSet
		Const sFUNCTIONNAME As String = "CloseRecordSet"
		Static saVarNames () As String = {}
		Try
            Call ClntOrbHelper.prc_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' A parameterised property: sFelder goes with both reads and writes, and for a write the new
    ''' value follows it as a second argument. The setter is declared before the getter, but the
    ''' order has no effect.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements IDateiGruppenTyp.RecordSet 
		Set(ByVal Value As Object)
			Const sFUNCTIONNAME As String = "put_RecordSet"
			' Lists sFelder first and then value, the same order as the arguments in the call
			' below.
			Static saVarNames As String() = { "sFelder", "value" }
			Try
                Call ClntOrbHelper.prc_vvvv (CheckRef (), sFUNCTIONNAME,  saVarNames, sFelder, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Set
		
		Get
			Const sFUNCTIONNAME As String = "get_RecordSet"
			Static saVarNames () As String = { "sFelder" }
			Try
                Return ClntOrbHelper.fnv_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
    ''' <summary>
    ''' Same call shape as RecordSetAusgabe; only the member name sent differs.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IDateiGruppenTyp.Objekt 
		Const sFUNCTIONNAME As String = "Objekt"
		Static saVarNames () As String = { "sFelder" }
		Try
            Objekt = ClntOrbHelper.fnv_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Read-only and takes no arguments; each access calls get_Liste again.
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements IDateiGruppenTyp.Liste
		Get
			Const sFUNCTIONNAME As String = "get_Liste"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnv_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' Feld is ByRef, so the call can replace the caller's string as well as return a value. Where
	''' is passed by value.
	''' </summary>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IDateiGruppenTyp.FeldLesen 
		Const sFUNCTIONNAME As String = "FeldLesen"
		Static saVarNames () As String = { "Feld", "Where" }
		Try
            FeldLesen = ClntOrbHelper.fnv_rsvs (CheckRef (), sFUNCTIONNAME,  saVarNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Felder is an Object, so a single name or any other value is forwarded as given. The where
	''' text follows it.
	''' </summary>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiGruppenTyp.FelderLesen 
		Const sFUNCTIONNAME As String = "FelderLesen"
		Static saVarNames () As String = { "Felder", "Where" }
		Try
            FelderLesen = ClntOrbHelper.fnv_vvvs (CheckRef (), sFUNCTIONNAME,  saVarNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Same argument shape as FelderLesen; only the member name sent differs.
	''' </summary>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IDateiGruppenTyp.RecordSetLesen 
		Const sFUNCTIONNAME As String = "RecordSetLesen"
		Static saVarNames () As String = { "Felder", "Where" }
		Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs (CheckRef (), sFUNCTIONNAME,  saVarNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Reading and writing are separate calls, get_AbsolutePosition and put_AbsolutePosition. The
	''' setter sends the Integer as its only named argument, "value".
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IDateiGruppenTyp.AbsolutePosition 
		Get
			Const sFUNCTIONNAME As String = "get_AbsolutePosition"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnl_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get

		Set(ByVal Value As Integer)
			Const sFUNCTIONNAME As String = "put_AbsolutePosition"
			Static saVarNames As String() = { "value" }
			Try
                Call ClntOrbHelper.prc_vl (CheckRef (), sFUNCTIONNAME,  saVarNames, Value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Set
	End Property
	
	
	''' <summary>
	''' Returns the Boolean result of get_EOF; each check makes a new call.
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IDateiGruppenTyp.EOF
		Get
			Const sFUNCTIONNAME As String = "get_EOF"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnb_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' Returns the Integer result of get_RowCount; the count is fetched on every access.
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements IDateiGruppenTyp.RowCount
		Get
			Const sFUNCTIONNAME As String = "get_RowCount"
			Static saVarNames () As String = {}
			Try
                Return ClntOrbHelper.fnl_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                    CInt(&H800A0000 + ex.number))
            End Try
		End Get
	End Property
	
	
	''' <summary>
	''' Makes one call per invocation and keeps nothing, so store the result if it is needed more
	''' than once.
	''' </summary>
	Public Function NummerZiehen() As Integer Implements IDateiGruppenTyp.NummerZiehen
		Const sFUNCTIONNAME As String = "NummerZiehen"
		Static saVarNames () As String = {}
		Try
            NummerZiehen = ClntOrbHelper.fnl_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Function
	
	
	''' <summary>
	''' Sends no arguments; it acts only on whatever state lies behind CheckRef().
	''' </summary>
	Public Sub Edit() Implements IDateiGruppenTyp.Edit
		Const sFUNCTIONNAME As String = "Edit"
		Static saVarNames () As String = {}
		Try
            Call ClntOrbHelper.prc_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' Nummer is optional and is sent as Nothing when omitted.
    ''' </summary>
    Public Sub AddNew(Optional ByVal Nummer As Object = Nothing) Implements IDateiGruppenTyp.AddNew 
		Const sFUNCTIONNAME As String = "AddNew"
		Static saVarNames () As String = { "Nummer" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Sends no arguments, in the same way as Edit.
	''' </summary>
	Public Sub Update() Implements IDateiGruppenTyp.Update
		Const sFUNCTIONNAME As String = "Update"
		Static saVarNames () As String = {}
		Try
            Call ClntOrbHelper.prc_ (CheckRef (), sFUNCTIONNAME,  saVarNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' Like AddNew, this sends Nummer, or Nothing when the caller omits it.
    ''' </summary>
    Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IDateiGruppenTyp.Delete 
		Const sFUNCTIONNAME As String = "Delete"
		Static saVarNames () As String = { "Nummer" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, Nummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' nZeilen is a typed Integer, while KennungLesen stays an Object and is sent as Nothing when
    ''' omitted.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IDateiGruppenTyp.Move 
		Const sFUNCTIONNAME As String = "Move"
		Static saVarNames () As String = { "nZeilen", "KennungLesen" }
		Try
            Call ClntOrbHelper.prc_vlvv (CheckRef (), sFUNCTIONNAME,  saVarNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    ''' <summary>
    ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: each forwards the optional
    ''' KennungLesen and differs only in the member name.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiGruppenTyp.MoveFirst 
		Const sFUNCTIONNAME As String = "MoveFirst"
		Static saVarNames () As String = { "KennungLesen" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiGruppenTyp.MoveLast 
		Const sFUNCTIONNAME As String = "MoveLast"
		Static saVarNames () As String = { "KennungLesen" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiGruppenTyp.MoveNext 
		Const sFUNCTIONNAME As String = "MoveNext"
		Static saVarNames () As String = { "KennungLesen" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IDateiGruppenTyp.MovePrevious 
		Const sFUNCTIONNAME As String = "MovePrevious"
		Static saVarNames () As String = { "KennungLesen" }
		Try
            Call ClntOrbHelper.prc_vv (CheckRef (), sFUNCTIONNAME,  saVarNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Takes a required Integer, which is forwarded as its only argument.
	''' </summary>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IDateiGruppenTyp.Requery
		Const sFUNCTIONNAME As String = "Requery"
		Static saVarNames () As String = { "nZeilen" }
		Try
            Call ClntOrbHelper.prc_vl (CheckRef (), sFUNCTIONNAME,  saVarNames, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException (ex.p_description, _
                CInt(&H800A0000 + ex.number))
        End Try
	End Sub
	
	
	''' <summary>
	''' Overrides only to map the interface member; reads and writes go straight to PCSObject with
	''' nothing added.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IDateiGruppenTyp.StringRef
		Get
			Return MyBase.StringRef
		End Get

		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property
	
	
	''' <summary>
	''' Same pass-through as StringRef: the value is neither stored nor checked here.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements IDateiGruppenTyp.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get

		Set(ByVal Value As Boolean)
			MyBase.NoDestroy = Value
		End Set
	End Property
	
	''' <summary>
	''' Serializable for .NET use and hidden from COM. The field order and types mirror the
	''' parameters of DateiGruppenTypLesen, index for index, which RecordLesen relies on.
	''' </summary>
	<Serializable(), ComVisible(False)>
	Public Structure Record
		Dim Nummer As Integer
		Dim Typ As String
		Dim Beschreibung As String
		Dim GesetzesVorlageNr As Integer
		Dim VersandEinheitsTyp As Integer
		Dim Verzeichnis As String
		Dim Muster As String
		Dim SatzEnde As String
		Dim Zeichencode As Integer
		Dim VerfahrenNr As Integer
		Dim Richtung As String
		Dim TestDaten As Boolean
		Dim TransfernummerGruppe As String
	End Structure

    ''' <summary>
    ''' Schnellzugriff zum Lesen eines Satzes DateiGruppenTypLesen
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As DateiGruppenTyp.Record
        ' An upper bound of 12 gives thirteen slots, one for each ByRef parameter of
        ' DateiGruppenTypLesen.
        Dim v(12) As Object
        ' Each slot is passed ByRef, so after this call v holds the values the read produced.
        Call DateiGruppenTypLesen(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12))
        With RecordLesen
            ' These assignments convert from Object at run time. A slot left as Nothing becomes 0
            ' for Integer fields, Nothing for String fields and False for TestDaten; a value that
            ' cannot be converted throws InvalidCastException.
            .Nummer = v(0)
            .Typ = v(1)
            .Beschreibung = v(2)
            .GesetzesVorlageNr = v(3)
            .VersandEinheitsTyp = v(4)
            .Verzeichnis = v(5)
            .Muster = v(6)
            .SatzEnde = v(7)
            .Zeichencode = v(8)
            .VerfahrenNr = v(9)
            .Richtung = v(10)
            .TestDaten = v(11)
            .TransfernummerGruppe = v(12)
        End With
    End Function
    ''' <summary>
    ''' Schnellzugriff zum Schreiben eines Satzes DateiGruppenTypSchreiben
    ''' </summary>
    ''' <param name="r">Schreibdaten als DateiGruppenTyp.Record</param>
    ''' <returns>erzeugte Nummer</returns>
    <ComVisible(False)>
    Public Function RecordSchreiben(ByVal r As DateiGruppenTyp.Record) As Integer
        ' Gives the ByRef Object parameter Nummer a variable to write into, starting from
        ' r.Nummer.
        Dim v As Object
        v = r.Nummer
        ' The remaining fields are boxed into the ByVal Object parameters, in the same order as
        ' the Record fields.
        Call DateiGruppenTypSchreiben(v, r.Typ, r.Beschreibung, r.GesetzesVorlageNr, r.VersandEinheitsTyp, r.Verzeichnis, r.Muster, r.SatzEnde, r.Zeichencode, r.VerfahrenNr, r.Richtung, r.TestDaten, r.TransfernummerGruppe)
        ' Converts whatever v holds after the call to Integer. If the call left v untouched, the
        ' result is r.Nummer; for example, a Record with Nummer 0 returns 0 unless the write
        ' assigned a number.
        RecordSchreiben = v
    End Function

End Class
