Option Strict Off
Option Explicit On

Imports vborb
Imports vborb.com

''' <summary>
''' Eigenschaften und verwaltende Funktionen für <b>ICD10Gruppen</b>.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True), System.Runtime.InteropServices.Guid("126D6067-BB8E-5157-89AD-4CEF61338720"), System.Runtime.InteropServices.ProgId("PriteRia.ICD10Gruppen"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None), System.Runtime.InteropServices.ComDefaultInterface(GetType(IICD10Gruppen))>
Public NotInheritable Class ICD10Gruppen
	Inherits IXRORIOObject
	Implements IICD10Gruppen

	''' <summary>
	''' CORBA repository id of the form IDL:module/interface:version. It must match the interface id
	''' the server registers for this type.
	''' </summary>
	Const sTypeId As String = "IDL:IXRORIO/ICD10Gruppen:1.0"
	Const _sClassName As String = "ICD10Gruppen"

	''' <summary>
	''' Gibt die TypeId der aktuellen Implementation zurück.
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Overrides Function getId() As String
		' Returns the repository id, so this proxy is resolved against the matching server
		' interface.
		Return sTypeId
	End Function

	Protected Overrides ReadOnly Property ClassName As String
		Get
			' The class name is held apart from the type id. The base class uses it to identify
			' this proxy.
			Return _sClassName
		End Get
	End Property

	''' <summary>
	''' Exportiert die Vorgabe in einen Record-String oder als Feldnamen-Wert-Reihung.
	''' </summary>
	''' <param name="isStruktur">isStruktur = True: Liefert den Record-String (Default).
	''' isStruktur = False: Liefert als Feldnamen-Wert-Reihung den Text für den Export als Datei.</param>
	Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IICD10Gruppen.Export
		' Static locals in an instance method are created once per instance, not on every call.
		' The names must stay in the same order as the arguments passed after them.
		Static sFuncs() As String = {"isStruktur"}

		Try
			' The remote operation name comes from NameOf. Renaming this method renames the call
			' sent to the server, and the same holds for every member that uses NameOf.
			Return ClntOrbHelper.fnv_vv(CheckRef, NameOf([Export]), sFuncs, isStruktur)
		Catch ex As PCSVBException
			' Server errors become COM errors in the Visual Basic control facility (&H800A0000),
			' with the server's error number in the low 16 bits. For example, number 101 gives
			' &H800A0065. A number above &HFFFF would spill into the facility bits. The same
			' mapping is repeated in every member below.
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Importiert den übergebenen Record-String in das Vorgabe-Objekt.
	''' </summary>
	''' <param name="vVorgabe">Der Record-String</param>
	Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IICD10Gruppen.Import
		Static sFuncs() As String = {"vVorgabe", "vDummy"}

		Try
			' This call uses the literal "_Import" rather than NameOf. Renaming the method does
			' not change the remote operation name, but that name must still match the server.
			ClntOrbHelper.prc_vvvv(CheckRef, "_Import", sFuncs, vVorgabe, vDummy)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Gibt den Namen der zu ladenden Felder zurück.
	''' </summary>
	''' <returns>Namen der nach/von ObjektOCX geladenen/geschriebenen Felder.</returns>
	''' <remarks>
	''' Null-terminierte Folge von Void-Pointern.</remarks>
	Public Function ObjektLeseFelder() As Object Implements IICD10Gruppen.ObjektLeseFelder
		Static sFuncs() As String = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef, NameOf(ObjektLeseFelder), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Gibt den Namen der zu speichernden Felder zurück.
	''' </summary>
	''' <returns>Namen der nach/von ObjektOCX geladenen/geschriebenen Felder.</returns>
	''' <remarks>
	''' Null-terminierte Folge von Void-Pointern.</remarks>
	Public Function ObjektSchreibFelder() As Object Implements IICD10Gruppen.ObjektSchreibFelder
		Static sFuncs() As String = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef, NameOf(ObjektSchreibFelder), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Identifikation für die Fremdsystemanbindung.
	''' </summary>
	''' <returns>ObjektKennung liefert einen zwischen COM und System D eindeutigen
	''' Schlüssel, der das Objekt Mandantenübergreifend identifiziert.
	''' Folge von Void-Pointern, die das Objekt Mandantenübergreifend eindeutig identifizieren.</returns>
	Public Function ObjektIdentifikationsFelder() As Object Implements IICD10Gruppen.ObjektIdentifikationsFelder
		Static sFuncs() As String = {}
		Try
			Return ClntOrbHelper.fnv_(CheckRef, NameOf(ObjektIdentifikationsFelder), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Die Tabelle ICD10Gruppen lesen
	''' </summary>
	''' <param name="Nummer">Primärschlüssel</param>
	''' <param name="GrVon">Von ICD10 </param>
	''' <param name="GrTi">Bis ICD10 </param>
	''' <param name="KapitelNr">Referenz Kapitel ID </param>
	Public Sub ICD10_GruppenLesen(Optional ByRef Nummer As Object = Nothing, Optional ByRef GrVon As Object = Nothing, Optional ByRef GrTi As Object = Nothing, Optional ByRef KapitelNr As Object = Nothing) Implements IICD10Gruppen.ICD10_GruppenLesen
		Static sFuncs() As String = {"Nummer", "GrVon", "GrTi", "KapitelNr"}

		Try
			' All four arguments are passed by reference, so the values read from the server land
			' in the caller's variables. Arguments left out are simply not returned.
			ClntOrbHelper.prc_rvrvrvrv(CheckRef, NameOf(ICD10_GruppenLesen), sFuncs, Nummer, GrVon, GrTi, KapitelNr)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Die Tabelle ICD10Gruppen schreiben
	''' </summary>
	''' <param name="Nummer">Primärschlüssel</param>
	''' <param name="GrVon">Von ICD10 </param>
	''' <param name="GrTi">Bis ICD10 </param>
	''' <param name="KapitelNr">Referenz Kapitel ID </param>
	Public Sub ICD10_GruppenSchreiben(Optional ByRef Nummer As Object = Nothing, Optional ByVal GrVon As Object = Nothing, Optional ByVal GrTi As Object = Nothing, Optional ByVal KapitelNr As Object = Nothing) Implements IICD10Gruppen.ICD10_GruppenSchreiben
		Static sFuncs() As String = {"Nummer", "GrVon", "GrTi", "KapitelNr"}

		Try
			' Only Nummer is passed by reference, so it is the only value this call can hand back
			' to the caller. GrVon, GrTi and KapitelNr only go out to the server.
			ClntOrbHelper.prc_rvvvvvvv(CheckRef, NameOf(ICD10_GruppenSchreiben), sFuncs, Nummer, GrVon, GrTi, KapitelNr)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Primärschlüssel für das Anlegen eines Datensatzes
	''' </summary>
	Public ReadOnly Property Nummer() As Integer Implements IICD10Gruppen.Nummer
		Get
			Static sFuncs() As String = {}

			Try
				' Property reads and writes go out as get_ and put_ operations under the property
				' name. These literals do not follow a rename the way NameOf does.
				Return ClntOrbHelper.fnl_(CheckRef, "get_Nummer", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Aktueller Datenmember
	''' </summary>
	<Runtime.CompilerServices.IndexerName("Feld")>
	Default Public Property Feld(ByVal sFeldName As String) As Object Implements IICD10Gruppen.Feld
		Get
			Static sFuncs() As String = {"sFeldName"}

			Try
				' Reads one field of the current record by name. The indexer is exposed under the
				' name Feld, so COM clients and VB default-property syntax both reach it.
				Return ClntOrbHelper.fnv_vs(CheckRef, "get_Feld", sFuncs, sFeldName)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Object)
			Static sFuncs() As String = {"sFeldName", "value"}

			Try
				' Writes go to the current record on the server. Edit or AddNew normally come
				' first, and Update makes the change permanent.
				ClntOrbHelper.prc_vsvv(CheckRef, "put_Feld", sFuncs, sFeldName, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Wert des Primärschlüssels des aktuellen Datensatzes
	''' </summary>
	Public ReadOnly Property ObjektKennung() As Object Implements IICD10Gruppen.ObjektKennung
		Get
			Static sFuncs() As String = {}

			Try
				Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKennung", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Fremdsystemeintrag des aktuellen Datensatzes
	''' </summary>
	Public ReadOnly Property ObjektEintrag() As String Implements IICD10Gruppen.ObjektEintrag
		Get
			Static sFuncs() As String = {}

			Try
				Return ClntOrbHelper.fns_(CheckRef, "get_ObjektEintrag", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' ObjektKriterien liefert die für eine Verdichtung oder Anzeige notwendigen
	''' Informationen als Zeichenkette.
	''' </summary>
	Public ReadOnly Property ObjektKriterien() As Object Implements IICD10Gruppen.ObjektKriterien
		Get
			Static sFuncs() As String = {}

			Try
				Return ClntOrbHelper.fnv_(CheckRef, "get_ObjektKriterien", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Daten des aktuellen Datensatzes als Formatstring zurückgeben.
	''' </summary>
	''' <param name="sFelder">Aufzuzählende Felder</param>
	''' <returns>Record-String des aktuellen Datensatzes</returns>
	Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10Gruppen.RecordSetAusgabe
		Static sFuncs() As String = {"sFelder"}

		Try
			Return ClntOrbHelper.fnv_vv(CheckRef, NameOf(RecordSetAusgabe), sFuncs, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Objekt öffnen
	''' </summary>
	''' <param name="sSessionId">Sitzungsnummer</param>
	Public Sub OpenObject(ByVal sSessionId As String) Implements IICD10Gruppen.OpenObject
		Static sFuncs() As String = {"sSessionId"}

		Try
			' Opens the remote object for the given session. Calls that need an open object should
			' come after this and before CloseObject.
			ClntOrbHelper.prc_vs(CheckRef, NameOf(OpenObject), sFuncs, sSessionId)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Objekt schließen
	''' </summary>
	Public Sub CloseObject() Implements IICD10Gruppen.CloseObject
		Static sFuncs() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef, NameOf(CloseObject), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Menge öffnen
	''' </summary>
	''' <param name="sWhere">Bedingung</param>
	''' <param name="sSortedBy">Sortierung</param>
	''' <param name="bNoReadFirst">true/false</param>
	Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IICD10Gruppen.OpenRecordSet
		Static sFuncs() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

		Try
			' Optional arguments left out reach the server as Nothing, and the server decides what
			' an empty condition or sort order means.
			ClntOrbHelper.prc_vvvvvv(CheckRef, NameOf(OpenRecordSet), sFuncs, sWhere, sSortedBy, bNoReadFirst)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Menge schließen
	''' </summary>
	Public Sub CloseRecordSet() Implements IICD10Gruppen.CloseRecordSet
		Static sFuncs() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef, NameOf(CloseRecordSet), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Menge setzen bzw. lesen
	''' </summary>
	''' <param name="sFelder">Zu fetchende Felder</param>
	''' <returns>Fetch-Result</returns>
	Public Property RecordSet(ByVal sFelder As Object) As Object Implements IICD10Gruppen.RecordSet
		Set(ByVal value As Object)
			Static sFuncs() As String = {"sFelder", "value"}

			Try
				' The setter sends both the field list and the value. The getter sends only the
				' field list.
				ClntOrbHelper.prc_vvvv(CheckRef, "put_RecordSet", sFuncs, sFelder, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
		Get
			Static sFuncs() As String = {"sFelder"}

			Try
				Return ClntOrbHelper.fnv_vv(CheckRef, "get_RecordSet", sFuncs, sFelder)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Objekt lesen: Datenzeilen als Sequenz von Records
	''' </summary>
	''' <param name="sFelder">Zu ladende Felder</param>
	Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IICD10Gruppen.Objekt
		Static sFuncs() As String = {"sFelder"}

		Try
			Return ClntOrbHelper.fnv_vv(CheckRef, NameOf(Objekt), sFuncs, sFelder)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Liste lesen: Datenzeilen als Sequenz von Records als Kurzinfo für Auswahllisten
	''' </summary>
	Public ReadOnly Property Liste() As Object Implements IICD10Gruppen.Liste
		Get
			Static sFuncs() As String = {}
			Try
				Return ClntOrbHelper.fnv_(CheckRef, "get_Liste", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Liest einen Datenakzessor aus der Datenbank
	''' </summary>
	''' <param name="Feld">Wert des Datenakzessors nach Aufruf <b>Feld</b></param>
	''' <param name="Where">Bedingung</param>
	''' <returns>0: Alles in Ordnung.<br></br>
	''' 101: Datensatz/Akzessor nicht verfügbar.</returns>
	Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IICD10Gruppen.FeldLesen
		Static sFuncs() As String = {"Feld", "Where"}

		Try
			' Feld is passed by reference and receives the value read on the server. The return
			' value is the status code rather than the field.
			Return ClntOrbHelper.fnv_rsvs(CheckRef, NameOf(FeldLesen), sFuncs, Feld, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Liest die genannten Datenakzessoren aus der Datenbank
	''' </summary>
	''' <param name="Felder">Werte der Datenakzessoren mit '\n' getrennt. Der erste Akzessor muss der Index sein</param>
	''' <param name="Where">Bedingung</param>
	''' <returns>0: Alles in Ordnung.<br></br>
	''' 101: Datensatz/Akzessor nicht verfügbar.</returns>
	Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10Gruppen.FelderLesen
		Static sFuncs() As String = {"Felder", "Where"}

		Try
			' The field names in Felder are separated by line breaks. The first one must be the
			' index, as the parameter doc says.
			Return ClntOrbHelper.fnv_vvvs(CheckRef, NameOf(FelderLesen), sFuncs, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Liest die genannten Datenzeilen aus der Datenbank
	''' </summary>
	''' <param name="Felder">Werte der Datenzeilen mit '\n' getrennt. Das erste Feld darf nicht die KennungLesen sein</param>
	''' <param name="Where">Bedingung</param>
	''' <returns>0: Alles in Ordnung.<br></br>
	''' 101: Datensatz/Akzessor nicht verfügbar.</returns>
	Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IICD10Gruppen.RecordSetLesen
		Static sFuncs() As String = {"Felder", "Where"}

		Try
			Return ClntOrbHelper.fnv_vvvs(CheckRef, NameOf(RecordSetLesen), sFuncs, Felder, Where)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Position des aktuellen Datensatzes in der Menge ermitteln bzw. setzen
	''' </summary>
	Public Property AbsolutePosition() As Integer Implements IICD10Gruppen.AbsolutePosition
		Get
			Static sFuncs() As String = {}

			Try
				Return ClntOrbHelper.fnl_(CheckRef, "get_AbsolutePosition", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
		Set(ByVal value As Integer)
			Static sFuncs() As String = {"value"}

			Try
				' Setting the position moves the server-side cursor. The current record changes
				' without any Move call.
				ClntOrbHelper.prc_vl(CheckRef, "put_AbsolutePosition", sFuncs, value)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Set
	End Property

	''' <summary>
	''' Ermitteln, ob das Ende der Menge erreicht ist
	''' </summary>
	Public ReadOnly Property EOF() As Boolean Implements IICD10Gruppen.EOF
		Get
			Static sFuncs() As String = {}

			Try
				' Each read of EOF, RowCount or AbsolutePosition is a separate server round trip,
				' so cache the value in a loop when it cannot change.
				Return ClntOrbHelper.fnb_(CheckRef, "get_EOF", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Ermitteln der Zeilenanzahl der aktuell geöffneten Menge
	''' </summary>
	Public ReadOnly Property RowCount() As Integer Implements IICD10Gruppen.RowCount
		Get
			Static sFuncs() As String = {}

			Try
				Return ClntOrbHelper.fnl_(CheckRef, "get_RowCount", sFuncs)
			Catch ex As PCSVBException
				Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
			End Try
		End Get
	End Property

	''' <summary>
	''' Reserviert eine Nummer und liefert die Nummer zurück.<br></br>
	''' </summary>
	''' <returns>0: Alles in Ordnung.<br></br>
	''' Sonst: Fehlerhafte Funktion</returns>
	Public Function NummerZiehen() As Integer Implements IICD10Gruppen.NummerZiehen
		Static sFuncs() As String = {}

		Try
			' The reserved number comes straight from the server. Pass it to AddNew when the key
			' is not auto-incremented.
			Return ClntOrbHelper.fnl_(CheckRef, NameOf(NummerZiehen), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Function

	''' <summary>
	''' Datensatz zur Änderung aufschließen
	''' </summary>
	Public Sub Edit() Implements IICD10Gruppen.Edit
		Static sFuncs() As String = {}

		Try
			ClntOrbHelper.prc_(CheckRef, NameOf(Edit), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Leeren Datensatz anlegen.<br></br>
	''' Wenn Primärschlüssel als AutoInkrement angelegt ist, wird er automatisch mit einer neuen Nummer gefüllt.
	''' Ansonsten muss die gezogene/angeforderte Nummer übergeben werden.
	''' </summary>
	''' <param name="nNummer"></param>
	Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IICD10Gruppen.AddNew
		Static sFuncs() As String = {"nNummer"}

		Try
			' Whether nNummer is needed depends on whether the server fills in the key itself. A
			' number from NummerZiehen can be passed here.
			ClntOrbHelper.prc_vv(CheckRef, NameOf(AddNew), sFuncs, nNummer)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Aktuellen Datensatz schreiben
	''' </summary>
	Public Sub Update() Implements IICD10Gruppen.Update
		Static sFuncs() As String = {}

		Try
			' Writes the record opened by Edit or AddNew. Errors from the server come back as
			' COMException.
			ClntOrbHelper.prc_(CheckRef, NameOf(Update), sFuncs)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Datensatz löschen
	''' </summary>
	''' <param name="Nummer">Wert Primärschlüssel</param>
	Public Sub [Delete](Optional ByVal Nummer As Object = Nothing) Implements IICD10Gruppen.Delete
		Static sFuncs() As String = {"Nummer"}

		Try
			' If Nummer is left out, Nothing is sent, and the server decides which record is
			' deleted.
			ClntOrbHelper.prc_vv(CheckRef, NameOf([Delete]), sFuncs, Nummer)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' DB-Cursor um 'nZeilen' N weiterschalten und den aktuellen Datensatz im PCSOBJ_ lesen
	''' </summary>
	''' <param name="nZeilen"></param>
	''' <param name="KennungLesen"></param>
	Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Gruppen.Move
		Static sFuncs() As String = {"nZeilen", "KennungLesen"}

		Try
			' nZeilen is passed on unchanged, so its sign and range are decided by the server.
			ClntOrbHelper.prc_vlvv(CheckRef, NameOf(Move), sFuncs, nZeilen, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' DB-Cursor auf ersten Datensatz setzen.
	''' </summary>
	''' <param name="KennungLesen"></param>
	Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Gruppen.MoveFirst
		Static sFuncs() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, NameOf(MoveFirst), sFuncs, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' DB-Cursor auf letzten Datensatz setzen.
	''' </summary>
	''' <param name="KennungLesen"></param>
	Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Gruppen.MoveLast
		Static sFuncs() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, NameOf(MoveLast), sFuncs, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Cursor des Data-Controls eins weiterstellen und den aktuellen Datensatz einlesen
	''' </summary>
	''' <param name="KennungLesen"></param>
	Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Gruppen.MoveNext
		Static sFuncs() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, NameOf(MoveNext), sFuncs, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Cursor des Data-Controls eins zurückstellen und den aktuellen Datensatz einlesen
	''' </summary>
	''' <param name="KennungLesen"></param>
	Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IICD10Gruppen.MovePrevious
		Static sFuncs() As String = {"KennungLesen"}

		Try
			ClntOrbHelper.prc_vv(CheckRef, NameOf(MovePrevious), sFuncs, KennungLesen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

	''' <summary>
	''' Bei geöffneter Menge: Explizite Aktualisierung des Data-Controls und der
	''' gekoppelten Listbox mit maximal 'nZeilen' Datensätzen.
	''' </summary>
	''' <param name="nZeilen">Maximale Anzahl der zu ladenden Datensätze.</param>
	''' <remarks>Der alte Inhalt des Data-Controls wird gelöscht.<br></br>
	''' Der zuletzt gelesene Datensatz ist aktuell.<br></br>
	''' Falls weniger als nZeilen gelesen wurden, ist der letzte Datensatz zugleich EOF.</remarks>
	Public Sub Requery(ByVal nZeilen As Integer) Implements IICD10Gruppen.Requery
		Static sFuncs() As String = {"nZeilen"}

		Try
			' Clears and reloads at most nZeilen records on the server. Per the remarks, if fewer
			' are read, the last record is also EOF.
			ClntOrbHelper.prc_vl(CheckRef, NameOf(Requery), sFuncs, nZeilen)
		Catch ex As PCSVBException
			Throw New System.Runtime.InteropServices.COMException(ex.p_description, &H800A0000 + ex.number)
		End Try
	End Sub

#Region "Methods for internally managed Handles"

	''' <summary>
	''' Get reference to remote object by string
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks>Should not be called by the user
	'''</remarks>
	Public Overrides Property StringRef() As String Implements IICD10Gruppen.StringRef
		Get
			' Forwards to the base class. The override exists so the member can implement
			' IICD10Gruppen and appear on the COM interface.
			Return MyBase.StringRef
		End Get
		Set(ByVal Value As String)
			MyBase.StringRef = Value
		End Set
	End Property

	''' <summary>
	''' Do NOT call client object destructor on server when this variable is changed.
	''' Needed when server reference is stored in global variables
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks>Should not be called by the user
	'''</remarks>
	Public Overrides Property NoDestroy() As Boolean Implements IICD10Gruppen.NoDestroy
		Get
			Return MyBase.NoDestroy
		End Get
		Set(ByVal Value As Boolean)
			' Forwards to the base class. The override exists so the member can implement
			' IICD10Gruppen and appear on the COM interface.
			MyBase.NoDestroy = Value
		End Set
	End Property

#End Region

    ''' <summary>
    ''' Record is not visible to COM. It is only used by RecordLesen and RecordSchreiben, which are
    ''' not visible to COM either, so only .NET callers can use the typed record.
    ''' </summary>
    <Serializable, System.Runtime.InteropServices.ComVisible(False)>
    Public Structure Record
        Public Nummer As Object
        Public GrVon As Object
        Public GrTi As Object
        Public KapitelNr As Object
	End Structure
	''' <summary>
	''' Lesen der Tabelle ICD10Gruppen
	''' </summary>
	<Runtime.InteropServices.ComVisible(False)> Public Function RecordLesen() As Record
		' o(3) declares four elements, indexes 0 to 3, one for each field of Record, in the order
		' ICD10_GruppenLesen expects.
		Dim o(3) As Object
		ICD10_GruppenLesen(o(0),o(1),o(2),o(3))

		Return New Record With {
				.Nummer = o(0),
				.GrVon = o(1),
				.GrTi = o(2),
				.KapitelNr = o(3)
		}
	End Function
	''' <summary>
	''' Schreiben der Tabelle ICD10Gruppen
	''' </summary>
	<Runtime.InteropServices.ComVisible(False)> Public Sub RecordSchreiben(r As Record)
		' The key is copied into a local before being passed by reference. Any Nummer the write
		' hands back goes into o and is not returned to the caller.
		Dim o = r.Nummer
		ICD10_GruppenSchreiben(o, r.GrVon, r.GrTi, r.KapitelNr)
	End Sub
End Class
