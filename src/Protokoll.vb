Imports System.Runtime.InteropServices

''' <summary>
''' COM proxy for the remote Protokoll object. ClassInterfaceType.None exposes only IProtokoll to
''' COM. A public member here is reachable from COM only if it is also declared in IProtokoll and
''' forwarded in the private implementations below. Registered clients find the class by this Guid
''' and ProgId, so they must not change after registration.
''' </summary>
<ComVisibleAttribute(True), _
  GuidAttribute("0EA083E3-C03C-51A0-92DB-544C3BFBC149"), _
  ProgId("PriteRia.Protokoll"), _
  ClassInterfaceAttribute(ClassInterfaceType.None), _
  ComDefaultInterfaceAttribute(GetType(IProtokoll))> _
Public NotInheritable Class Protokoll

	Inherits PCSObject
	Implements IProtokoll

	''' <summary>
	''' Uses the IDL:module/interface:version form and is returned by getId.
	''' </summary>
	Private Const sTypeId As String = "IDL:PCS/Protokoll:1.0"
	''' <summary>
	''' ClassName below returns this constant. Because that property overrides a PCSObject member,
	''' any code in the base class that reads ClassName gets this text instead of a value of its
	''' own.
	''' </summary>
	Private Const _sClassName As String = "Protokoll"

	''' <summary>
	''' Overrides the PCSObject member, so a caller that holds this object typed as PCSObject still
	''' gets the Protokoll type id.
	''' </summary>
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function

	''' <summary>
	''' Protected and not declared in IProtokoll, so COM clients cannot read it. Only .NET code
	''' inside the class hierarchy sees it.
	''' </summary>
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property

    ''' <summary>
    ''' Sends its single optional argument to the remote "Export" method and returns the Object the
    ''' helper hands back, without any conversion. When the caller omits isStruktur, Nothing is sent
    ''' under the name "isStruktur".
    ''' </summary>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object
		' A Static local keeps its array between calls, so it is built once per instance instead
		' of on every call. The names are in the same order as the values passed after it and must
		' stay aligned with them.
		Static sFelder() As String = New String() {"isStruktur"}

		' Only PCSVBException is turned into a COMException. Any other exception from the helper
		' passes through unchanged. Every remote call below follows this same pattern.
		Try
			' The remote method name is the string literal, not the .NET member name. Renaming
			' this function does not change what is called on the server.
			Export = ClntOrbHelper.fnv_vv(CheckRef, "Export", sFelder, isStruktur)
		Catch ex0 As PCSVBException
			' The COMException is built from p_description and the adjusted number only. ex0 is
			' not attached as an inner exception, so the COM caller sees neither its type nor its
			' stack trace.
			With ex0
				' -2146828288 is &H800A0000, and the server's error number is added to it to form
				' the HRESULT of the COMException. For example, error number 5 becomes
				' -2146828283. Every wrapper in this class uses this same base, so a change here
				' has to be made in all of them.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

	''' <summary>
	''' Takes no arguments, so the remote "ObjektLeseFelder" call carries only CheckRef, the method
	''' name and an empty name list. The Object result is returned as received.
	''' </summary>
	Public Function ObjektLeseFelder() As Object
		' With no values to name, this array has zero entries. Adding a parameter later means
		' adding its name here, at the matching position.
		Static sFelder() As String = New String() {}

		Try
			' CheckRef is read anew on every call and passed first, ahead of the remote method
			' name and the name array. Nothing from earlier calls is reused except the Static name
			' array.
			ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektLeseFelder", sFelder)
		Catch ex0 As PCSVBException
			With ex0
				' Worked example: server error number 91 gives -2146828288 + 91 = -2146828197 as
				' the HRESULT the COM caller receives.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

	''' <summary>
	''' Mirrors ObjektLeseFelder but calls the remote "ObjektSchreibFelder" method. The two lists
	''' come from separate round trips, and neither is cached on this proxy.
	''' </summary>
	Public Function ObjektSchreibFelder() As Object
		Static sFelder() As String = New String() {}

		Try
			' The helper's Object result is returned unchanged. Whatever structure the server
			' sends, such as an array, reaches the caller as is.
			ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektSchreibFelder", sFelder)
		Catch ex0 As PCSVBException
			With ex0
				' Error number 0 would give exactly -2146828288, the base value itself. Every
				' server error number is shifted by this same amount.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

	''' <summary>
	''' The third parameterless field-list query. Like the other two, it returns Object and keeps
	''' nothing on this instance between calls.
	''' </summary>
	Public Function ObjektIdentifikationsFelder() As Object
		Static sFelder() As String = New String() {}

		Try
			ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef, "ObjektIdentifikationsFelder", sFelder)
		Catch ex0 As PCSVBException
			With ex0
				' Worked example: error number 1000 gives -2146828288 + 1000 = -2146827288.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

	''' <summary>
	''' Reads all fields of the current entry into the ByRef arguments with one helper call. Reading
	''' them through the properties below would take one call per field.
	''' </summary>
	Public Sub ProtokollLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef nCode As Object = Nothing, Optional ByRef nObjektTyp As Object = Nothing, Optional ByRef nObjektNr As Object = Nothing, Optional ByRef sBenutzer As Object = Nothing, Optional ByRef sZeitPunkt As Object = Nothing, Optional ByRef sMeldung As Object = Nothing, Optional ByRef nAnzahlVorkommnisse As Object = Nothing, Optional ByRef nErstesVorkommnis As Object = Nothing, Optional ByRef sIKIP As Object = Nothing)
		' Eleven names, one per ByRef argument, in parameter order. Adding a field means changing
		' this list, the helper call below, the Record structure, RecordLesen and the IProtokoll
		' forwarder together.
		Static sFelder() As String = New String() {"nNummer", "sTyp", "nCode", "nObjektTyp", "nObjektNr", "sBenutzer", "sZeitPunkt", "sMeldung", "nAnzahlVorkommnisse", "nErstesVorkommnis", "sIKIP"}

		Try
			' For an omitted ByRef argument VB passes a temporary, so the value returned for it is
			' discarded. RecordLesen depends on the values written back into these arguments.
			ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef, "ProtokollLesen", sFelder, nNummer, sTyp, nCode, nObjektTyp, nObjektNr, sBenutzer, sZeitPunkt, sMeldung, nAnzahlVorkommnisse, nErstesVorkommnis, sIKIP)
		Catch ex0 As PCSVBException
			With ex0
				' A failed read raises the COMException here. RecordLesen has no handler of its
				' own, so in that case it never reaches its Convert calls and the exception passes
				' on to its caller.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Sub

	''' <summary>
	''' Writes the entry fields with one helper call. An omitted argument is passed on as Nothing.
	''' </summary>
	Public Sub ProtokollSchreiben(Optional ByVal sTyp As Object = Nothing, Optional ByVal nCode As Object = Nothing, Optional ByVal nObjektTyp As Object = Nothing, Optional ByVal nObjektNr As Object = Nothing, Optional ByVal sBenutzer As Object = Nothing, Optional ByVal sZeitPunkt As Object = Nothing, Optional ByVal sMeldung As Object = Nothing, Optional ByVal nAnzahlVorkommnisse As Object = Nothing, Optional ByVal nErstesVorkommnis As Object = Nothing, Optional ByVal sIKIP As Object = Nothing)
		' Ten names, one fewer than ProtokollLesen because nNummer is absent. The remaining names
		' keep the same order as the read list.
		Static sFelder() As String = New String() {"sTyp", "nCode", "nObjektTyp", "nObjektNr", "sBenutzer", "sZeitPunkt", "sMeldung", "nAnzahlVorkommnisse", "nErstesVorkommnis", "sIKIP"}

		Try
			' Unlike ProtokollLesen there is no number argument here. Nummer has no setter, and a
			' number can be passed to AddNew instead.
			ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvv(CheckRef, "ProtokollSchreiben", sFelder, sTyp, nCode, nObjektTyp, nObjektNr, sBenutzer, sZeitPunkt, sMeldung, nAnzahlVorkommnisse, nErstesVorkommnis, sIKIP)
		Catch ex0 As PCSVBException
			With ex0
				' RecordSchreiben writes through ProtokollSchreiben, so .NET callers of
				' RecordSchreiben also receive this COMException when the server rejects a write.
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Sub

	''' <summary>
	''' Read-only, so there is no put_Nummer call. AddNew accepts a number instead.
	''' </summary>
	Public ReadOnly Property Nummer() As Integer
		Get
			' Empty name list: a getter sends no arguments, only its get_ method name.
			Static sFelder() As String = New String() {}

			Try
				' Nothing is cached, so each read of Nummer is a separate remote call that returns
				' the server's current value.
				Nummer = ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sFelder)
			Catch ex0 As PCSVBException
				With ex0
					' Same mapping as everywhere in this class: the server's number plus
					' -2146828288, with p_description as the message.
					Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
				End With
			End Try
		End Get
	End Property

    ''' <summary>
    ''' Every property get and set below is its own helper call under a get_ or put_ name. Reading
    ''' several fields this way costs one call per field.
    ''' </summary>
    Public Property Typ() As String
        Get
            ' Getter and setter each have their own Static name array. The getter's array is
            ' empty, and the setter's array holds one name.
            Static sFelder() As String = New String() {}

            Try
                ' Reading and writing use two different remote methods, get_Typ and put_Typ. A
                ' property read and a property write are therefore two separate round trips.
                Typ = ClntOrbHelper.fns_(CheckRef, "get_Typ", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As String)
            ' The single argument is sent under the lowercase name "value". Every put_ call in
            ' this class uses that same name for the assigned value.
            Static sFelder() As String = New String() {"value"}

            Try
                ' The string is handed to the helper as given, Nothing included. This setter
                ' checks neither length nor content.
                ClntOrbHelper.prc_vs(CheckRef, "put_Typ", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer on both sides: the getter reads through fnl_ and the setter sends through prc_vl,
    ''' the same pair used by ObjektNr, AnzahlVorkommnisse, ErstesVorkommnis and AbsolutePosition.
    ''' </summary>
    Public Property Code() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                Code = ClntOrbHelper.fnl_(CheckRef, "get_Code", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFelder() As String = New String() {"value"}

            Try
                ' One remote call per assignment. Setting Code and then Typ costs two calls,
                ' whereas ProtokollSchreiben sends all writable fields at once.
                ClntOrbHelper.prc_vl(CheckRef, "put_Code", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed as Byte, so only values from 0 to 255 can be read or set.
    ''' </summary>
    Public Property ObjektTyp() As Byte
        Get
            ' The getter sends no arguments and reads the value through fny_, the only helper of
            ' that name in this class.
            Static sFelder() As String = New String() {}

            Try
                ObjektTyp = ClntOrbHelper.fny_(CheckRef, "get_ObjektTyp", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Byte)
            Static sFelder() As String = New String() {"value"}

            Try
                ' Value is already a Byte when this setter runs, so an out-of-range number fails
                ' in the caller's own conversion. For example, CByte(300) throws OverflowException
                ' before put_ObjektTyp is ever sent.
                ClntOrbHelper.prc_vy(CheckRef, "put_ObjektTyp", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer property with one round trip for each read and for each write, the same as Code.
    ''' </summary>
    Public Property ObjektNr() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                ObjektNr = ClntOrbHelper.fnl_(CheckRef, "get_ObjektNr", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFelder() As String = New String() {"value"}

            Try
                ' Sent through prc_vl like the other Integer setters. An Integer can hold any
                ' value from -2147483648 to 2147483647, and this setter applies no further range
                ' check.
                ClntOrbHelper.prc_vl(CheckRef, "put_ObjektNr", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String property. The getter reads through fns_ and the setter sends through prc_vs, the same
    ''' pair used by Typ, Zeitpunkt, Meldung and IKIP.
    ''' </summary>
    Public Property Benutzer() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                Benutzer = ClntOrbHelper.fns_(CheckRef, "get_Benutzer", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As String)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Benutzer", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Typed String, so no date parsing happens on this side. The time stamp text goes out and
    ''' comes back exactly as written.
    ''' </summary>
    Public Property Zeitpunkt() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                ' VB names are not case-sensitive, but the remote names are passed as literal
                ' text: "get_Zeitpunkt" here, and "sZeitPunkt" in the bulk read and write lists.
                Zeitpunkt = ClntOrbHelper.fns_(CheckRef, "get_Zeitpunkt", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As String)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Zeitpunkt", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Plain string property. Setting it sends put_Meldung at once, independently of any Edit or
    ''' Update call the caller makes.
    ''' </summary>
    Public Property Meldung() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                Meldung = ClntOrbHelper.fns_(CheckRef, "get_Meldung", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As String)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_Meldung", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer property with its own get_ and put_ round trips. In the bulk calls the same field
    ''' travels as nAnzahlVorkommnisse.
    ''' </summary>
    Public Property AnzahlVorkommnisse() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                AnzahlVorkommnisse = ClntOrbHelper.fnl_(CheckRef, "get_AnzahlVorkommnisse", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AnzahlVorkommnisse", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Integer property. In the bulk calls and in Record the same field travels as
    ''' nErstesVorkommnis.
    ''' </summary>
    Public Property ErstesVorkommnis() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                ErstesVorkommnis = ClntOrbHelper.fnl_(CheckRef, "get_ErstesVorkommnis", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_ErstesVorkommnis", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' String property. In the bulk calls and in Record the same field travels as sIKIP, the last
    ''' position in both lists.
    ''' </summary>
    Public Property IKIP() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                IKIP = ClntOrbHelper.fns_(CheckRef, "get_IKIP", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As String)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vs(CheckRef, "put_IKIP", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Default property, so obj("name") reads or writes one field by name. The name is passed on as
    ''' given, without any check here.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object
		Get
			' Only the field name is sent. The Object result is returned without conversion, so
			' its type depends on what the server sends for that name.
			Static sFelder() As String = New String() {"sFeldName"}

			Try
				' A name not known to the server is not rejected here. Any error comes back from
				' the helper as a PCSVBException and is mapped below.
				Feld = ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sFelder, sFeldName)
			Catch ex0 As PCSVBException
				With ex0
					Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
				End With
			End Try
		End Get
        Set(ByVal Value As Object)
            ' Two names, with the field name first and the value second, in the same order as the
            ' two values passed to prc_vsvv below.
            Static sFelder() As String = New String() {"sFeldName", "value"}

            Try
                ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sFelder, sFeldName, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only and typed Object, so whatever the server returns for get_ObjektKennung reaches the
    ''' caller unconverted.
    ''' </summary>
    Public ReadOnly Property ObjektKennung() As Object
        Get
            Static sFelder() As String = New String() {}

            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
	End Property

    ''' <summary>
    ''' Read-only string read through fns_. There is no setter and no put_ call for it.
    ''' </summary>
    Public ReadOnly Property ObjektEintrag() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only and typed Object. Like ObjektKennung, its value comes straight from the helper
    ''' with no conversion.
    ''' </summary>
    Public ReadOnly Property ObjektKriterien() As Object
        Get
            Static sFelder() As String = New String() {}

            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Sends its optional argument to "RecordSetAusgabe" and returns the Object result. An omitted
    ''' argument is sent as Nothing.
    ''' </summary>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
		' This array is named lFelder because the parameter already uses the name sFelder. The
		' array still sends "sFelder" as the parameter name.
		Static lFelder() As String = New String() {"sFelder"}

		Try
			RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef, "RecordSetAusgabe", lFelder, sFelder)
		Catch ex0 As PCSVBException
			With ex0
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

    ''' <summary>
    ''' sSessionId is not stored on this proxy. It is only sent with the call, as the single value
    ''' under the name "sSessionId".
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String)
        Static sFelder() As String = New String() {"sSessionId"}

        Try
            ' A Nothing or empty session id is passed on as given. Any rejection comes back from
            ' the helper and is mapped below.
            ClntOrbHelper.prc_vs(CheckRef, "OpenObject", sFelder, sSessionId)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the method name. No field of this instance is cleared, and CheckRef is still
    ''' passed as on every other call.
    ''' </summary>
    Public Sub CloseObject()
        Static sFelder() As String = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef, "CloseObject", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' All three arguments are optional and are passed on as Nothing when left out.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing)
        ' Three names for the three optional values, in the same order as the arguments to
        ' prc_vvvvvv below.
        Static sFelder() As String = New String() {"sWhere", "sSortedBy", "bNoReadFirst"}

        Try
            ' Omitted arguments arrive here as Nothing and are sent as Nothing. This wrapper sets
            ' no defaults of its own for the filter, the sort order or bNoReadFirst.
            ClntOrbHelper.prc_vvvvvv(CheckRef, "OpenRecordSet", sFelder, sWhere, sSortedBy, bNoReadFirst)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Parameterless, like CloseObject. Only the remote method name changes.
    ''' </summary>
    Public Sub CloseRecordSet()
        Static sFelder() As String = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef, "CloseRecordSet", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

	''' <summary>
	''' Returns an Integer count. The count and the list from ObjektLeseFelder come from two
	''' separate round trips, so a caller that needs both makes two calls.
	''' </summary>
	Public Function ObjektLeseFelderAnzahl() As Integer
		Static sFelder() As String = New String() {}

		Try
			ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektLeseFelderAnzahl", sFelder)
		Catch ex0 As PCSVBException
			With ex0
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

	''' <summary>
	''' Integer counterpart of ObjektSchreibFelder, fetched by its own remote call.
	''' </summary>
	Public Function ObjektSchreibFelderAnzahl() As Integer
		Static sFelder() As String = New String() {}

		Try
			ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef, "ObjektSchreibFelderAnzahl", sFelder)
		Catch ex0 As PCSVBException
			With ex0
				Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
			End With
		End Try
	End Function

    ''' <summary>
    ''' Indexed by sFelder in both directions. The setter sends the index before the value.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder As Object) As Object
        Set(ByVal Value As Object)
            ' The array is named lFelder because of the sFelder index parameter. The index comes
            ' first and the value second, matching the helper arguments.
            Static lFelder() As String = New String() {"sFelder", "value"}

            ' The index sFelder is sent before Value, as the name array above lists them. Swapping
            ' the two arguments would still compile, because both are Object.
            Try
                ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", lFelder, sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
        Get
            ' The array is named lFelder because of the sFelder index parameter.
            Static lFelder() As String = New String() {"sFelder"}

            ' The getter sends only the index, under the name "sFelder", and returns the Object
            ' result unconverted.
            Try
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", lFelder, sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Same shape as RecordSetAusgabe: one optional Object sent under the name "sFelder", and an
    ''' Object result returned as received.
    ''' </summary>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
        ' The array is named lFelder because the parameter is called sFelder.
        Static lFelder() As String = New String() {"sFelder"}

        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef, "Objekt", lFelder, sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Function

    ''' <summary>
    ''' Read-only Object from get_Liste. Each read is a fresh remote call.
    ''' </summary>
    Public ReadOnly Property Liste() As Object
        Get
            Static sFelder() As String = New String() {}

            Try
                Liste = ClntOrbHelper.fnv_(CheckRef, "get_Liste", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is ByRef and is passed to fnv_rsvs as is. A value the helper writes back into it is
    ''' what the caller finds afterwards, and the Object result is returned separately.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
        Static sFelder() As String = New String() {"Feld", "Where"}

        Try
            ' Where is a plain String sent as given. This wrapper neither checks nor escapes it.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef, "FeldLesen", sFelder, Feld, Where)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Function

    ''' <summary>
    ''' Felder is an Object, so a single name or a collection of names can be passed. The wrapper
    ''' sends it unchanged together with the Where text.
    ''' </summary>
    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sFelder() As String = New String() {"Felder", "Where"}

        Try
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "FelderLesen", sFelder, Felder, Where)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Function

    ''' <summary>
    ''' Same argument shape as FelderLesen, a field list and a Where string, but sent to the remote
    ''' "RecordSetLesen" method.
    ''' </summary>
    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
        Static sFelder() As String = New String() {"Felder", "Where"}

        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef, "RecordSetLesen", sFelder, Felder, Where)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Function

    ''' <summary>
    ''' Integer position with get_ and put_ calls. Setting it sends the number as given, with no
    ''' local range check.
    ''' </summary>
    Public Property AbsolutePosition() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Integer)
            Static sFelder() As String = New String() {"value"}

            Try
                ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Boolean read through fnb_, the helper also used by EOF, LockEdits and Restartable.
    ''' </summary>
    Public ReadOnly Property BOF() As Boolean
        Get
            Static sFelder() As String = New String() {}

            Try
                BOF = ClntOrbHelper.fnb_(CheckRef, "get_BOF", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer from get_Count. It is a separate remote method from get_RowCount below, and the two
    ''' are never combined here.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                Count = ClntOrbHelper.fnl_(CheckRef, "get_Count", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean. Every check of EOF in a loop is its own remote call, so a loop that tests
    ''' EOF and calls MoveNext makes two calls per row.
    ''' </summary>
    Public ReadOnly Property EOF() As Boolean
        Get
            Static sFelder() As String = New String() {}

            Try
                EOF = ClntOrbHelper.fnb_(CheckRef, "get_EOF", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only Boolean. There is no put_LockEdits, so this proxy offers no way to change it.
    ''' </summary>
    Public ReadOnly Property LockEdits() As Boolean
        Get
            Static sFelder() As String = New String() {}

            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef, "get_LockEdits", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
	End Property

    ''' <summary>
    ''' Read-only string from get_NameEnvironment, returned as received.
    ''' </summary>
    Public ReadOnly Property NameEnvironment() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef, "get_NameEnvironment", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string. Like the other Name properties, it is not cached on this proxy.
    ''' </summary>
    Public ReadOnly Property NameConnection() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef, "get_NameConnection", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read-only string from get_NameRecordSet, fetched on every read.
    ''' </summary>
    Public ReadOnly Property NameRecordSet() As String
        Get
            Static sFelder() As String = New String() {}

            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef, "get_NameRecordSet", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The only Single property. The getter reads through fnf_ and the setter sends through prc_vf.
    ''' </summary>
    Public Property PercentPosition() As Single
        Get
            Static sFelder() As String = New String() {}

            Try
                PercentPosition = ClntOrbHelper.fnf_(CheckRef, "get_PercentPosition", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
        Set(ByVal Value As Single)
            Static sFelder() As String = New String() {"value"}

            Try
                ' The Single is sent as given. For example, 50.5 goes out as 50.5, and no clamping
                ' or range check is done here.
                ClntOrbHelper.prc_vf(CheckRef, "put_PercentPosition", sFelder, Value)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Read-only Boolean, fetched through fnb_ like BOF and EOF.
    ''' </summary>
    Public ReadOnly Property Restartable() As Boolean
        Get
            Static sFelder() As String = New String() {}

            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef, "get_Restartable", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Integer from get_RowCount, a separate remote method from get_Count.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Typed Integer, unlike the Boolean flags BOF, EOF, LockEdits and Restartable, so callers
    ''' receive a number rather than True or False.
    ''' </summary>
    Public ReadOnly Property Updatable() As Integer
        Get
            Static sFelder() As String = New String() {}

            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef, "get_Updatable", sFelder)
            Catch ex0 As PCSVBException
                With ex0
                    Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
                End With
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns an Integer from the remote "NummerZiehen" method. Nothing is kept locally, so each
    ''' call is a separate request to the server.
    ''' </summary>
    Public Function NummerZiehen() As Integer
        Static sFelder() As String = New String() {}

        Try
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef, "NummerZiehen", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Function

    ''' <summary>
    ''' Written as an escaped identifier; callers still use plain Edit.
    ''' </summary>
    Public Sub [Edit]()
        ' Parameterless. It sends only "Edit" with an empty name list.
        Static sFelder() As String = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef, "Edit", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' An omitted number is passed on as Nothing.
    ''' </summary>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing)
        ' One name for the single optional value. An omitted number travels as Nothing under
        ' "nNummer".
        Static sFelder() As String = New String() {"nNummer"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "AddNew", sFelder, nNummer)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Sends only "Update". None of the fields set through the properties is resent here, because
    ''' each put_ call has already gone to the server.
    ''' </summary>
    Public Sub Update()
        Static sFelder() As String = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef, "Update", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Parameterless, like Update and Edit. Any server error comes back mapped to a COMException.
    ''' </summary>
    Public Sub Delete()
        Static sFelder() As String = New String() {}

        Try
            ClntOrbHelper.prc_(CheckRef, "Delete", sFelder)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is required. KennungLesen is optional and passed as Nothing when omitted, as in the
    ''' other Move methods.
    ''' </summary>
    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
        ' Two names in argument order: the Integer row count first, then the optional Object.
        Static sFelder() As String = New String() {"nZeilen", "KennungLesen"}

        Try
            ' nZeilen is sent as an Integer with no sign or range check, so a negative count
            ' reaches the server unchanged.
            ClntOrbHelper.prc_vlvv(CheckRef, "Move", sFelder, nZeilen, KennungLesen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' The four Move variants share one shape: a single optional Object under the name
    ''' "KennungLesen", sent as Nothing when omitted.
    ''' </summary>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
        Static sFelder() As String = New String() {"KennungLesen"}

        Try
            ClntOrbHelper.prc_vv(CheckRef, "MoveFirst", sFelder, KennungLesen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
        Static sFelder() As String = New String() {"KennungLesen"}

        Try
            ' Only the remote method name differs from MoveFirst, MoveNext and MovePrevious.
            ClntOrbHelper.prc_vv(CheckRef, "MoveLast", sFelder, KennungLesen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
        Static sFelder() As String = New String() {"KennungLesen"}

        Try
            ' Each step is its own round trip. Reading the fields of the new row afterwards costs
            ' further calls, one for ProtokollLesen or one per property.
            ClntOrbHelper.prc_vv(CheckRef, "MoveNext", sFelder, KennungLesen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
        Static sFelder() As String = New String() {"KennungLesen"}

        Try
            ' Same call shape as MoveNext, sent to the remote "MovePrevious" method.
            ClntOrbHelper.prc_vv(CheckRef, "MovePrevious", sFelder, KennungLesen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' nZeilen is passed as an Integer.
    ''' </summary>
    Public Sub Requery(ByVal nZeilen As Integer)
        ' One name, "nZeilen", matching the single value passed to prc_vl below.
        Static sFelder() As String = New String() {"nZeilen"}

        Try
            ClntOrbHelper.prc_vl(CheckRef, "Requery", sFelder, nZeilen)
        Catch ex0 As PCSVBException
            With ex0
                Throw New System.Runtime.InteropServices.COMException(.p_description, -2146828288 + .number)
            End With
        End Try
    End Sub

    ''' <summary>
    ''' Forwards to the base class. IProtokoll_StringRef goes through this property.
    ''' </summary>
    Public Overrides Property StringRef() As String
        Set(ByVal Value As String)
            ' No remote call: the value is only handed to PCSObject's own StringRef.
            MyBase.StringRef = Value
        End Set
        Get
            ' Reads PCSObject's StringRef directly, with no helper call and no error mapping.
            StringRef = MyBase.StringRef
        End Get
    End Property

    ''' <summary>
    ''' Forwards to the base class. IProtokoll_NoDestroy goes through this property.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean
        Set(ByVal Value As Boolean)
            ' Stored by PCSObject only. No remote method is called here.
            MyBase.NoDestroy = Value
        End Set
        Get
            ' Returns the value kept by PCSObject, with no remote round trip.
            NoDestroy = MyBase.NoDestroy
        End Get
    End Property

    ''' <summary>
    ''' Fields mirror the ProtokollLesen parameters in the same order. Serializable and hidden from
    ''' COM, so COM clients use ProtokollLesen and ProtokollSchreiben directly.
    ''' </summary>
    <Serializable()> <System.Runtime.InteropServices.ComVisibleAttribute(False)> _
    Public Structure Record
		''' <summary>
		''' Integer, filled by Convert.ToInt32 in RecordLesen. A value the server sends above
		''' 2147483647 throws OverflowException there.
		''' </summary>
		Public nNummer As Integer ' Nummer aus Tabelle (Primary Key) 
		Public sTyp As String ' Typ (max. 6 Zeichen) 
		Public nCode As Integer ' Meldungsnummer 
		''' <summary>
		''' Byte, matching the ObjektTyp property. RecordLesen fills it with Convert.ToByte, which
		''' enforces the range 0 to 255.
		''' </summary>
		Public nObjektTyp As Byte ' Nummer der Objektebene 
		''' <summary>
		''' Integer, filled by Convert.ToInt32 like nNummer and nCode.
		''' </summary>
		Public nObjektNr As Integer ' Nummer des Gesuches bzw. Fahrzeuges 
		Public sBenutzer As String ' Benutzer, der Meldung hinterlassen hat 
		''' <summary>
		''' Kept as a string. RecordLesen copies the text without date parsing.
		''' </summary>
		Public sZeitPunkt As String ' Zeitpunkt der Meldung (ISO-Format: 2001-11-27 10.05.00.123) 
		Public sMeldung As String ' Text der Meldung 
		''' <summary>
		''' Integer without a field comment. Like the other counts, Convert.ToInt32 fills it from
		''' the eighth-position value, index 8 of the array.
		''' </summary>
		Public nAnzahlVorkommnisse As Integer
		Public nErstesVorkommnis As Integer ' ErstesVorkommnis
		Public sIKIP As String ' IKIP
	End Structure

	''' <summary>
	''' Hidden from COM, so only .NET callers get the typed Record. Errors raised by Convert here
	''' are not wrapped in a COMException.
	''' </summary>
	<System.Runtime.InteropServices.ComVisibleAttribute(False)> _
	Public Function RecordLesen() As Record
		' Element i receives the (i+1)th ProtokollLesen argument. The indexes below must follow
		' that parameter order: 0 is the number and 10 is IKIP.
		Dim sFelder(10) As Object
		' The array elements are passed ByRef, so ProtokollLesen writes straight into sFelder.
		' This array is a plain local created on each call, so no value from an earlier read can
		' carry over.
		ProtokollLesen(sFelder(0), sFelder(1), sFelder(2), sFelder(3), sFelder(4), sFelder(5), sFelder(6), sFelder(7), sFelder(8), sFelder(9), sFelder(10))
		' Convert.ToInt32 returns 0 for Nothing and parses strings. It throws FormatException for
		' non-numeric text and OverflowException outside the Integer range. A Double such as 2.5
		' is rounded to the even value 2.
		RecordLesen.nNummer = Convert.ToInt32(sFelder(0))
		' Convert.ToString returns an empty string for Nothing, so a missing value cannot be told
		' apart from an empty one.
		RecordLesen.sTyp = Convert.ToString(sFelder(1))
		' Same conversion as nNummer: Nothing gives 0, and numeric text is parsed.
		RecordLesen.nCode = Convert.ToInt32(sFelder(2))
		' Convert.ToByte throws OverflowException for values outside 0 to 255, for example 256 or
		' -1.
		RecordLesen.nObjektTyp = Convert.ToByte(sFelder(3))
		' Index 4 is nObjektNr, the fifth ProtokollLesen argument.
		RecordLesen.nObjektNr = Convert.ToInt32(sFelder(4))
		RecordLesen.sBenutzer = Convert.ToString(sFelder(5))
		' Index 6 is the time stamp. Convert.ToString keeps it as text, so its format stays
		' exactly as the server sent it.
		RecordLesen.sZeitPunkt = Convert.ToString(sFelder(6))
		RecordLesen.sMeldung = Convert.ToString(sFelder(7))
		' Indexes 8 and 9 are the two counters. Each is converted separately, so a failure in the
		' first stops RecordLesen before the second is read.
		RecordLesen.nAnzahlVorkommnisse = Convert.ToInt32(sFelder(8))
		RecordLesen.nErstesVorkommnis = Convert.ToInt32(sFelder(9))
		' Index 10 is the last element, the highest index of the 11-element array.
		RecordLesen.sIKIP = Convert.ToString(sFelder(10))
    End Function

    ''' <summary>
    ''' r.nNummer is not sent, because ProtokollSchreiben has no number parameter.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
	    ' o only carries sTyp as an Object into the first parameter. The other fields are
	    ' converted to Object at the call itself, with the same effect.
	    Dim o As Object
        o = r.sTyp
        ' The arguments must follow ProtokollSchreiben's parameter order. Every parameter is
        ' Object, so swapping two values still compiles and sends them under the wrong names.
        ProtokollSchreiben(o, r.nCode, r.nObjektTyp, r.nObjektNr, r.sBenutzer, r.sZeitPunkt, r.sMeldung, r.nAnzahlVorkommnisse, r.nErstesVorkommnis, r.sIKIP)
    End Sub

    ''' <summary>
    ''' The IProtokoll members below are private and only forward to the public members. This way
    ''' COM callers get the same wrappers and the same error mapping as .NET callers.
    ''' </summary>
    Private Function IProtokoll_Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IProtokoll.Export
        ' Forwarding through the public method means COM callers get the same helper call and the
        ' same COMException mapping.
        IProtokoll_Export = Export(isStruktur)
    End Function

    Private Function IProtokoll_ObjektLeseFelder() As Object Implements IProtokoll.ObjektLeseFelder
        IProtokoll_ObjektLeseFelder = ObjektLeseFelder()
    End Function

    Private Function IProtokoll_ObjektSchreibFelder() As Object Implements IProtokoll.ObjektSchreibFelder
        IProtokoll_ObjektSchreibFelder = ObjektSchreibFelder()
    End Function

    Private Function IProtokoll_ObjektIdentifikationsFelder() As Object Implements IProtokoll.ObjektIdentifikationsFelder
        IProtokoll_ObjektIdentifikationsFelder = ObjektIdentifikationsFelder()
    End Function

    ''' <summary>
    ''' The arguments are forwarded ByRef, so values written by ProtokollLesen reach the COM caller.
    ''' </summary>
    Private Sub IProtokoll_ProtokollLesen(Optional ByRef nNummer As Object = Nothing, Optional ByRef sTyp As Object = Nothing, Optional ByRef nCode As Object = Nothing, Optional ByRef nObjektTyp As Object = Nothing, Optional ByRef nObjektNr As Object = Nothing, Optional ByRef sBenutzer As Object = Nothing, Optional ByRef sZeitPunkt As Object = Nothing, Optional ByRef sMeldung As Object = Nothing, Optional ByRef nAnzahlVorkommnisse As Object = Nothing, Optional ByRef nErstesVorkommnis As Object = Nothing, Optional ByRef sIKIP As Object = Nothing) Implements IProtokoll.ProtokollLesen
        ' Each ByRef parameter is passed on by reference, so nothing is copied in between. A value
        ' the public method writes lands directly in the COM caller's variable.
        ProtokollLesen(nNummer, sTyp, nCode, nObjektTyp, nObjektNr, sBenutzer, sZeitPunkt, sMeldung, nAnzahlVorkommnisse, nErstesVorkommnis, sIKIP)
    End Sub

    Private Sub IProtokoll_ProtokollSchreiben(Optional ByVal sTyp As Object = Nothing, Optional ByVal nCode As Object = Nothing, Optional ByVal nObjektTyp As Object = Nothing, Optional ByVal nObjektNr As Object = Nothing, Optional ByVal sBenutzer As Object = Nothing, Optional ByVal sZeitPunkt As Object = Nothing, Optional ByVal sMeldung As Object = Nothing, Optional ByVal nAnzahlVorkommnisse As Object = Nothing, Optional ByVal nErstesVorkommnis As Object = Nothing, Optional ByVal sIKIP As Object = Nothing) Implements IProtokoll.ProtokollSchreiben
        ' Ten values forwarded in the same order as declared. There is no number here, matching
        ' the public method.
        ProtokollSchreiben(sTyp, nCode, nObjektTyp, nObjektNr, sBenutzer, sZeitPunkt, sMeldung, nAnzahlVorkommnisse, nErstesVorkommnis, sIKIP)
    End Sub

    Private ReadOnly Property IProtokoll_Nummer() As Integer Implements IProtokoll.Nummer
        Get
            ' Reads the public Nummer, so each COM read is still one remote get_Nummer call.
            IProtokoll_Nummer = Nummer
        End Get
    End Property

    Private Property IProtokoll_Typ() As String Implements IProtokoll.Typ
        Get
            IProtokoll_Typ = Typ
        End Get
        Set(ByVal Value As String)
            ' Assigning the public Typ sends put_Typ, so a COM write reaches the server the same
            ' way a .NET write does.
            Typ = Value
        End Set
    End Property

    Private Property IProtokoll_Code() As Integer Implements IProtokoll.Code
        Get
            IProtokoll_Code = Code
        End Get
        Set(ByVal Value As Integer)
            Code = Value
        End Set
    End Property

    Private Property IProtokoll_ObjektTyp() As Byte Implements IProtokoll.ObjektTyp
		Get
            ' Forwards to the Byte property. The range 0 to 255 holds on the COM side as well.
            IProtokoll_ObjektTyp = ObjektTyp
        End Get
        Set(ByVal Value As Byte)
            ObjektTyp = Value
        End Set
    End Property

    Private Property IProtokoll_ObjektNr() As Integer Implements IProtokoll.ObjektNr
		Get
            IProtokoll_ObjektNr = ObjektNr
        End Get
        Set(ByVal Value As Integer)
            ObjektNr = Value
        End Set
	End Property

    Private Property IProtokoll_Benutzer() As String Implements IProtokoll.Benutzer
		Get
            IProtokoll_Benutzer = Benutzer
        End Get
        Set(ByVal Value As String)
            Benutzer = Value
        End Set
    End Property

    Private Property IProtokoll_Zeitpunkt() As String Implements IProtokoll.Zeitpunkt
        Get
            IProtokoll_Zeitpunkt = Zeitpunkt
        End Get
        Set(ByVal Value As String)
            Zeitpunkt = Value
        End Set
    End Property

    Private Property IProtokoll_Meldung() As String Implements IProtokoll.Meldung
        Get
            IProtokoll_Meldung = Meldung
        End Get
        Set(ByVal Value As String)
            Meldung = Value
        End Set
    End Property

    Private Property IProtokoll_AnzahlVorkommnisse() As Integer Implements IProtokoll.AnzahlVorkommnisse
        Get
            IProtokoll_AnzahlVorkommnisse = AnzahlVorkommnisse
        End Get
        Set(ByVal Value As Integer)
            AnzahlVorkommnisse = Value
        End Set
    End Property

    Private Property IProtokoll_ErstesVorkommnis() As Integer Implements IProtokoll.ErstesVorkommnis
        Get
            IProtokoll_ErstesVorkommnis = ErstesVorkommnis
        End Get
        Set(ByVal Value As Integer)
            ErstesVorkommnis = Value
        End Set
    End Property

    Private Property IProtokoll_IKIP() As String Implements IProtokoll.IKIP
        Get
            IProtokoll_IKIP = IKIP
        End Get
        Set(ByVal Value As String)
            IKIP = Value
        End Set
    End Property

    Private Property IProtokoll_Feld(ByVal sFeldName As String) As Object Implements IProtokoll.Feld
        Get
            ' Uses the public default property with the same name, so the get_Feld call and its
            ' error mapping are shared.
            IProtokoll_Feld = Feld(sFeldName)
        End Get
        Set(ByVal Value As Object)
            ' The field name and the value pass on unchanged to the public setter, which sends
            ' them in that order.
            Feld(sFeldName) = Value
        End Set
    End Property

    Private ReadOnly Property IProtokoll_ObjektKennung() As Object Implements IProtokoll.ObjektKennung
        Get
            IProtokoll_ObjektKennung = ObjektKennung
        End Get
    End Property

    Private ReadOnly Property IProtokoll_ObjektEintrag() As String Implements IProtokoll.ObjektEintrag
        Get
            IProtokoll_ObjektEintrag = ObjektEintrag
        End Get
    End Property

    Private ReadOnly Property IProtokoll_ObjektKriterien() As Object Implements IProtokoll.ObjektKriterien
        Get
            IProtokoll_ObjektKriterien = ObjektKriterien
        End Get
    End Property

    Private Function IProtokoll_RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IProtokoll.RecordSetAusgabe
        IProtokoll_RecordSetAusgabe = RecordSetAusgabe(sFelder)
    End Function

    Private Sub IProtokoll_OpenObject(ByVal sSessionId As String) Implements IProtokoll.OpenObject
        OpenObject(sSessionId)
    End Sub

    Private Sub IProtokoll_CloseObject() Implements IProtokoll.CloseObject
        CloseObject()
    End Sub

    Private Sub IProtokoll_OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IProtokoll.OpenRecordSet
        OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
    End Sub

    Private Sub IProtokoll_CloseRecordSet() Implements IProtokoll.CloseRecordSet
        CloseRecordSet()
    End Sub

    Private Function IProtokoll_ObjektLeseFelderAnzahl() As Integer Implements IProtokoll.ObjektLeseFelderAnzahl
        IProtokoll_ObjektLeseFelderAnzahl = ObjektLeseFelderAnzahl()
    End Function

    Private Function IProtokoll_ObjektSchreibFelderAnzahl() As Integer Implements IProtokoll.ObjektSchreibFelderAnzahl
        IProtokoll_ObjektSchreibFelderAnzahl = ObjektSchreibFelderAnzahl()
    End Function

    Private Property IProtokoll_RecordSet(ByVal sFelder As Object) As Object Implements IProtokoll.RecordSet
        Set(ByVal Value As Object)
            ' Forwards the index and the value to the public RecordSet setter, which sends the
            ' index first.
            RecordSet(sFelder) = Value
        End Set
        Get
            IProtokoll_RecordSet = RecordSet(sFelder)
        End Get
    End Property

    Private Function IProtokoll_Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IProtokoll.Objekt
        IProtokoll_Objekt = Objekt(sFelder)
    End Function

    Private ReadOnly Property IProtokoll_Liste() As Object Implements IProtokoll.Liste
        Get
            IProtokoll_Liste = Liste
        End Get
    End Property

    Private Function IProtokoll_FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IProtokoll.FeldLesen
        ' Feld stays ByRef through both members, so what FeldLesen leaves in it reaches the COM
        ' caller.
        IProtokoll_FeldLesen = FeldLesen(Feld, Where)
    End Function

    Private Function IProtokoll_FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IProtokoll.FelderLesen
        IProtokoll_FelderLesen = FelderLesen(Felder, Where)
    End Function

    Private Function IProtokoll_RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IProtokoll.RecordSetLesen
        IProtokoll_RecordSetLesen = RecordSetLesen(Felder, Where)
    End Function

    Private Property IProtokoll_AbsolutePosition() As Integer Implements IProtokoll.AbsolutePosition
        Get
            IProtokoll_AbsolutePosition = AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            AbsolutePosition = Value
        End Set
    End Property

    Private ReadOnly Property IProtokoll_BOF() As Boolean Implements IProtokoll.BOF
        Get
            IProtokoll_BOF = BOF
        End Get
    End Property

    Private ReadOnly Property IProtokoll_Count() As Integer Implements IProtokoll.Count
        Get
            IProtokoll_Count = Count
        End Get
    End Property

    Private ReadOnly Property IProtokoll_EOF() As Boolean Implements IProtokoll.EOF
        Get
            IProtokoll_EOF = EOF
        End Get
    End Property

    Private ReadOnly Property IProtokoll_LockEdits() As Boolean Implements IProtokoll.LockEdits
        Get
            IProtokoll_LockEdits = LockEdits
        End Get
    End Property

    Private ReadOnly Property IProtokoll_NameEnvironment() As String Implements IProtokoll.NameEnvironment
        Get
            IProtokoll_NameEnvironment = NameEnvironment
        End Get
    End Property

    Private ReadOnly Property IProtokoll_NameConnection() As String Implements IProtokoll.NameConnection
        Get
            IProtokoll_NameConnection = NameConnection
        End Get
    End Property

    Private ReadOnly Property IProtokoll_NameRecordSet() As String Implements IProtokoll.NameRecordSet
        Get
            IProtokoll_NameRecordSet = NameRecordSet
        End Get
    End Property

    Private Property IProtokoll_PercentPosition() As Single Implements IProtokoll.PercentPosition
        Get
            IProtokoll_PercentPosition = PercentPosition
        End Get
        Set(ByVal Value As Single)
            PercentPosition = Value
        End Set
    End Property

    Private ReadOnly Property IProtokoll_Restartable() As Boolean Implements IProtokoll.Restartable
        Get
            IProtokoll_Restartable = Restartable
        End Get
    End Property

    Private ReadOnly Property IProtokoll_RowCount() As Integer Implements IProtokoll.RowCount
        Get
            IProtokoll_RowCount = RowCount
        End Get
    End Property

    Private ReadOnly Property IProtokoll_Updatable() As Integer Implements IProtokoll.Updatable
        Get
            IProtokoll_Updatable = Updatable
        End Get
    End Property

    Private Function IProtokoll_NummerZiehen() As Integer Implements IProtokoll.NummerZiehen
        IProtokoll_NummerZiehen = NummerZiehen()
    End Function

    ''' <summary>
    ''' Calls the escaped [Edit] member.
    ''' </summary>
    Private Sub IProtokoll_Edit() Implements IProtokoll.Edit
        [Edit]()
    End Sub

    Private Sub IProtokoll_AddNew(Optional ByVal nNummer As Object = Nothing) Implements IProtokoll.AddNew
        ' An omitted number arrives as Nothing and is forwarded as Nothing, which AddNew then
        ' sends under "nNummer".
        AddNew(nNummer)
    End Sub

    Private Sub IProtokoll_Update() Implements IProtokoll.Update
        Update()
    End Sub

    Private Sub IProtokoll_Delete() Implements IProtokoll.Delete
        Delete()
    End Sub

    Private Sub IProtokoll_Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IProtokoll.Move
        ' The required row count and the optional Object are forwarded in the same order as Move
        ' declares them.
        Move(nZeilen, KennungLesen)
    End Sub

    Private Sub IProtokoll_MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IProtokoll.MoveFirst
        MoveFirst(KennungLesen)
    End Sub

    Private Sub IProtokoll_MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IProtokoll.MoveLast
        MoveLast(KennungLesen)
    End Sub

    Private Sub IProtokoll_MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IProtokoll.MoveNext
        MoveNext(KennungLesen)
    End Sub

    Private Sub IProtokoll_MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IProtokoll.MovePrevious
        MovePrevious(KennungLesen)
    End Sub

    Private Sub IProtokoll_Requery(ByVal nZeilen As Integer) Implements IProtokoll.Requery
        Requery(nZeilen)
    End Sub

    Private Property IProtokoll_StringRef() As String Implements IProtokoll.StringRef
        Get
            ' Goes through the public override, which reads PCSObject's StringRef. No remote call
            ' is involved.
            IProtokoll_StringRef = StringRef
        End Get
        Set(ByVal Value As String)
            StringRef = Value
        End Set
    End Property

    Private Property IProtokoll_NoDestroy() As Boolean Implements IProtokoll.NoDestroy
        Get
            ' Goes through the public override, so the value comes from PCSObject without a remote
            ' call.
            IProtokoll_NoDestroy = NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            NoDestroy = Value
        End Set
    End Property
End Class
