' Exposes configuration settings as properties that hold no local state. Every getter and setter
' forwards the call by name to a remote object reached through CheckRef(), using ClntOrbHelper.
' Getters send "get_" plus a remote name with an empty parameter-name array. Setters send "put_"
' plus that name with the single parameter name "value" and the new value. The helper called
' matches the property type: fnb_ and prc_vb for Boolean, fns_ and prc_vs for String, fnl_ and
' prc_vl for Integer. Each accessor turns a PCSVBException into a COMException, so callers see one
' error scheme.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Konfiguration
	Inherits IXRORIOObject
	Implements IKonfiguration

#Region "clsKonfiguration implementation"

	Public Property IsKartenleser() As Boolean
		Get
			' Static locals are created on the first call and kept for later calls, so the
			' parameter-name array is built once per accessor rather than on each access. New
			' String(-1) {} is an array of length zero, meaning the remote getter receives no
			' named parameters.
			Static fields1() As String = New String(-1) {}
			Try
				' CheckRef() is called on every access and nothing is cached, so each read returns
				' whatever the remote side holds at that moment.
				Return ClntOrbHelper.fnb_(CheckRef(), "get_IsKartenleser", fields1)
			Catch e As PCSVBException
				' The COM error code is the fixed base -2146828288 plus the remote error number;
				' for example, number 5 gives -2146828283. The description passes through
				' unchanged, and the caught exception is not attached as an inner exception.
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As Boolean)
			' The single entry names the parameter that carries value and lines up with the one
			' value argument passed after it.
			Static fields1() As String = New String() {"value"}
			Try
				' Writing sends the value straight to the remote object and the property keeps no
				' copy, so a later read goes back to the remote side rather than returning a
				' locally stored value.
				ClntOrbHelper.prc_vb(CheckRef(), "put_IsKartenleser", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gibt das InstallationsVerzeichnis des Webdienstes an
	''' </summary>
	Public Property InstallationsVerzeichnis() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				' The same pattern as IsKartenleser, except that the String helper fns_ supplies
				' the result.
				Return ClntOrbHelper.fns_(CheckRef(), "get_InstallationsVerzeichnis", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_InstallationsVerzeichnis", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Kennzeichen, ob bei der Rechnung mit einer Datei Kontakthauptdaten für den Mandanten(true) 
	''' oder für jede InkrementKKG(false) angelegt werden soll
	''' </summary>
	Public Property DateiKHproKKG() As Boolean
		Get
			Static fields1() As String = New String(-1) {}
			Try
				Return ClntOrbHelper.fnb_(CheckRef(), "get_DateiKHproKKG", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As Boolean)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vb(CheckRef(), "put_DateiKHproKKG", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Stellt einen Namen bereit, mit dem der Webdienst Rechnungen eindeutig zuordnen kann(zB Pfad.Dateiname)
	''' </summary>
	Public Property DateiKHfürIK() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				' The remote name is spelled "DateiKHfuerIK", with ue where the property name has
				' ü. The string literal, not the property name, decides which remote member is
				' called: renaming the property leaves the call unchanged, while editing the
				' literal changes the target.
				Return ClntOrbHelper.fns_(CheckRef(), "get_DateiKHfuerIK", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				' The setter uses the same ASCII spelling as the getter. The two literals must
				' stay in step, or reads and writes would reach different remote members.
				ClntOrbHelper.prc_vs(CheckRef(), "put_DateiKHfuerIK", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Stellt den Namen des Informanten bereit
	''' </summary>
	Public Property NameKIS() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_NameKIS", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_NameKIS", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' ISO-Kennzeichnung für das aktuelle Bundesland
	''' </summary>
	Public Property Bundesland() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_Bundesland", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_Bundesland", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gibt das Sicherungs-Verzeichnis an
	''' </summary>
	Public Property SicherungsVerzeichnisSchnittstelle() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_SicherungsVerzeichnisSchnittstelle", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_SicherungsVerzeichnisSchnittstelle", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gibt das Dateimuster für die Sicherung der Dateien an
	''' </summary>
	Public Property SicherungsDateimuster() As String
		Get
			Static fields1() As String = New String(-1) {}
			Try
				Return ClntOrbHelper.fns_(CheckRef(), "get_SicherungsDateimuster", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As String)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vs(CheckRef(), "put_SicherungsDateimuster", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gibt die Größe des Sicherungs-Verzeichnisses in KB an
	''' </summary>
	Public Property GrösseSicherungsVerzeichnis() As Integer
		Get
			Static fields1() As String = New String(-1) {}
			Try
				' Here too the remote name spells Groesse with oe where the property uses ö, and
				' fnl_ supplies the Integer result.
				Return ClntOrbHelper.fnl_(CheckRef(), "get_GroesseSicherungsVerzeichnis", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static fields1() As String = New String() {"value"}
			Try
				' prc_vl passes the Integer as given with no range check in this accessor, so any
				' limit on the size is left to the remote side.
				ClntOrbHelper.prc_vl(CheckRef(), "put_GroesseSicherungsVerzeichnis", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gültigkeit der KonfigurationsZugriff Proxy kann mit diesem Property definiert werden (in fortlaufenden Quartalen)(JJJJQ) .
	''' </summary>
	Public Property SicherungSchnittstelleAb() As Integer
		Get
			Static fields1() As String = New String(-1) {}
			Try
				' The quarter value described in the summary travels as a plain Integer in both
				' directions, and its format is not checked here.
				Return ClntOrbHelper.fnl_(CheckRef(), "get_SicherungSchnittstelleAb", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vl(CheckRef(), "put_SicherungSchnittstelleAb", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property


	''' <summary>
	''' Gibt an, ob bei der Rechnungserstellung die Daten in einer Datei für den Webservice gesichert werden sollen
	''' </summary>
	Public Property SicherungSchnittstelleAktiv() As Boolean
		Get
			Static fields1() As String = New String(-1) {}
			Try
				' Like the other Boolean properties, this reads the flag from the remote object on
				' each access.
				Return ClntOrbHelper.fnb_(CheckRef(), "get_SicherungSchnittstelleAktiv", fields1)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Get
		Set(ByVal value As Boolean)
			Static fields1() As String = New String() {"value"}
			Try
				ClntOrbHelper.prc_vb(CheckRef(), "put_SicherungSchnittstelleAktiv", fields1, value)
			Catch e As PCSVBException
				Throw New COMException(e.p_description, -2146828288 + e.number)
			End Try
		End Set
	End Property

#End Region

End Class
