Imports System.Runtime.InteropServices

''' <summary>
''' Dieses Objekt ermöglicht es E-Mails mit der Datenbank auszutauschen
''' </summary>
<ComImport,
Guid("B8A983F4-845C-5969-B91F-3E20EFA874A5"),
TypeIdentifier>
Public Interface IEMail

    ''' <summary>
    ''' Übergibt die gefüllten Properties des Objektes.
    ''' </summary>
    ''' <param name="isStruktur">Struktur, welche alle Daten des Objektes enthält [Optional]</param>
    ''' <remarks>Wird verwendet um ein Objekt direkt mit Daten zu füllen</remarks>
    <DispId(1610743808)>
    Function Export(<[In]> Optional ByVal isStruktur = Nothing) As Object

    ''' <summary>
    ''' Mit Hilfe dieser Funktion können Daten direkt in die Variablen geladen werden
    ''' </summary>
    ''' <param name="vVorgabe">Daten welche ans Objekt übergeben werden</param>
    ''' <param name="vDummy">Nicht weiter Implementiert</param>
    <DispId(1610743809)>
    Sub Import(<[In]> ByVal vVorgabe As Object, <[In]> Optional ByVal vDummy As Object = Nothing)

    ''' <summary>
    ''' Liefert die Felder, welche aus das Objekt gelesen werden dürfen (alle Felder aus den SQL-Statements)
    ''' </summary>
    ''' <returns>Felder, welche aus das Objekt gelesen werden dürfen</returns>
    <DispId(1610743810)>
    Function ObjektLeseFelder() As Object

    ''' <summary>
    ''' Liefert die Felder, welche in das Objekt geschrieben werden dürfen (Felder der Tabelle welche schreibbar sind)
    ''' </summary>
    ''' <returns>Felder, welche in das Objekt geschrieben werden dürfen</returns>
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As Object

    ''' <summary>
    ''' Liefert die Felder und Information, welche zur Identifikation eines eindeutigen Objektes benötigt wird
    ''' </summary>
    ''' <returns>Enthält die Felder und Information, welche zur Identifikation eines eindeutigen Objektes benötigt wird</returns>
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As Object

    ''' <summary>
    ''' Mit dieser Funktion kann eine EMail-Beschreibung aufgelesen werden
    ''' </summary>
    ''' <param name="Nummer">Nummer der EMail</param>
    ''' <param name="Status">Status der EMail</param>
    ''' <param name="Absender">Absender der EMail</param>
    ''' <param name="Empfänger">Empfänger der EMail</param>
    ''' <param name="Kopie">Kopie der EMail</param>
    ''' <param name="BlindKopie">BlindKopie der EMail</param>
    ''' <param name="Thema">Thema der EMail</param>
    ''' <param name="Inhalt">Inhalt der EMail</param>
    ''' <param name="Eigentümer">Eigentümer der EMail</param>
    ''' <param name="Bereitstellung">Bereitstellung der EMail</param>
    <DispId(1610743813)>
    Sub EMailLesen(<[In], Out> Optional ByRef Nummer = Nothing, <[In], Out> Optional ByRef Status = Nothing, <[In], Out> Optional ByRef Absender = Nothing, <[In], Out> Optional ByRef Empfänger = Nothing, <[In], Out> Optional ByRef Kopie = Nothing, <[In], Out> Optional ByRef BlindKopie = Nothing, <[In], Out> Optional ByRef Thema = Nothing, <[In], Out> Optional ByRef Inhalt = Nothing, <[In], Out> Optional ByRef Eigentümer = Nothing, <[In], Out> Optional ByRef Bereitstellung = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann ein Emails einem Eigentümer zugewiesen werden
    ''' </summary>
    ''' <param name="Nummer">Nummer der EMail</param>
    ''' <param name="Status">Status der EMail</param>
    ''' <param name="Absender">Absender der EMail</param>
    ''' <param name="Empfänger">Empfänger der EMail</param>
    ''' <param name="Kopie">Kopie der EMail</param>
    ''' <param name="BlindKopie">BlindKopie der EMail</param>
    ''' <param name="Thema">Thema der EMail</param>
    ''' <param name="Inhalt">Inhalt der EMail</param>
    ''' <param name="Eigentümer">Eigentümer der EMail</param>
    ''' <param name="Bereitstellung">Bereitstellung der EMail</param>
    <DispId(1610743814)>
    Sub EMailSchreiben(<[In], Out> Optional ByRef Nummer = Nothing, <[In]> Optional ByVal Status = Nothing, <[In]> Optional ByVal Absender = Nothing, <[In]> Optional ByVal Empfänger = Nothing, <[In]> Optional ByVal Kopie = Nothing, <[In]> Optional ByVal BlindKopie = Nothing, <[In]> Optional ByVal Thema = Nothing, <[In]> Optional ByVal Inhalt = Nothing, <[In]> Optional ByVal Eigentümer = Nothing, <[In]> Optional ByVal Bereitstellung = Nothing)

    ''' <summary>
    ''' Nummer des EMail-Objektes
    ''' </summary>
    <DispId(1610743815)>
    ReadOnly Property Nummer() As Integer

    ''' <summary>
    ''' Liefert den Wert eines Feldes
    ''' </summary>
    ''' <param name="sFeldName">Name des Feldes</param>
    <DispId(1610743816)>
    Default Property Feld(<[In]> ByVal sFeldName As String) As [Object]

    ''' <summary>
    ''' Liefert die Kennung des Objektes welches Geöffnet wurde
    ''' </summary>
    <DispId(1610743818)>
    ReadOnly Property ObjektKennung() As Object

    ''' <summary>
    ''' Liefert den aktuellen Eintrag der Tabelle
    ''' </summary>
    <DispId(1610743819)>
    ReadOnly Property ObjektEintrag() As String

    ''' <summary>
    ''' Liefert das der Woher- und Wohin-Statement welche benötigt werden um einen eindeutig Eintrag zu identifizieren 
    ''' </summary>
    <DispId(1610743820)>
    ReadOnly Property ObjektKriterien() As Object

    ''' <summary>
    ''' Mit Hilfe der Funktion wird der Datensatz in der Applikationsstruktur abgelegt
    ''' </summary>
    ''' <param name="sFelder">Felder, welche in der Ausgabe erscheinen sollen</param>
    ''' <returns>Struktur mit allen Daten</returns>
    <DispId(1610743821)>
    Function RecordSetAusgabe(<[In]> Optional ByVal sFelder = Nothing) As Object

    ''' <summary>
    ''' Diese Funktion öffnet das Objekt.
    ''' </summary>
    ''' <param name="sSessionId">Kennung des Observers welches das Objekt öffnet</param>
    ''' <remarks>Die Funktion benötigt eine Schnittstelle auf die Datenbank und erstellt deshalb unabhängig vom Observer eine separate Connection</remarks>
    <DispId(1610743822)>
    Sub OpenObject(<[In]> ByVal sSessionId As String)

    ''' <summary>
    ''' Diese Funktion schliesst das Objekt
    ''' </summary>
    <DispId(1610743823)>
    Sub CloseObject()

    ''' <summary>
    ''' Diese Funktion öffnet einen Recordset
    ''' </summary>
    ''' <param name="sWhere">Filter, welche Daten geladen werden sollen</param>
    ''' <param name="sSortedBy">Sortierung in welcher Anzuzeigen sind</param>
    <DispId(1610743824)>
    Sub OpenRecordSet(<[In]> Optional ByVal sWhere = Nothing, <[In]> Optional ByVal sSortedBy = Nothing, <[In]> Optional ByVal bNoReadFirst = Nothing)

    ''' <summary>
    ''' Schliesst den Recordset
    ''' </summary>
    <DispId(1610743825)>
    Sub CloseRecordSet()

    ''' <summary>
    ''' Liefert und Setzt den Record
    ''' </summary>
    ''' <param name="sFelder">Felder, welche ausgefüllt werden</param>
    <DispId(1610743826)>
    Property RecordSet(<[In]> ByVal sFelder As Object) As [Object]

    ''' <summary>
    ''' Liefert die Daten des Objektes
    ''' </summary>
    ''' <param name="sFelder">Felder, welche gefüllt sein sollen</param>
    ''' <returns>Struktur mit allen angeforderten Daten</returns>
    <DispId(1610743828)>
    Function Objekt(<[In]> Optional ByVal sFelder = Nothing) As [Object]

    ''' <summary>
    ''' Liefert eine Liste aller offenen bereitgestellten Emails
    ''' </summary>
    <DispId(1610743829)>
    ReadOnly Property Liste() As Object

    ''' <summary>
    ''' Mit dieser Funktion kann ein Wert eines Feldes gelesen werden
    ''' </summary>
    ''' <param name="Feld">Enthält das Feld, welches gelesen werden soll und liefert den Inhalt des Feldes zurück</param>
    ''' <param name="Where">Enthält den Filter, welcher die Auswahl definiert</param>
    ''' <returns>Attribut, welcher die Bedeutung des Resultates enthält</returns>
    <DispId(1610743830)>
    Function FeldLesen(<[In], Out> ByRef Feld As String, <[In]> ByVal Where As String) As Object

    ''' <summary>
    ''' Mit dieser Funktion können die Daten eines oder mehrerer Felder in einem Rutsch gelesen werden wobei die
    ''' zurückgegebene Datenmenge als eine Struktur übergeben wird.
    ''' </summary>
    ''' <param name="Felder">Felder, welche gelesen werden sollen</param>
    ''' <param name="Where">Filter, welcher die Auswahl definiert</param>
    ''' <returns>Struktur mit den gewünschten Daten</returns>
    ''' <remarks>
    ''' Der Reply ist immer ein Array, welches als Index die Positionsnummer des Feldes enthält
    ''' </remarks>
    <DispId(1610743831)>
    Function FelderLesen(<[In]> ByVal Felder As Object, <[In]> ByVal Where As String) As Object

    ''' <summary>
    ''' Mit dieser Funktion kann ein oder mehr Datensätze gelesen werden.
    ''' </summary>
    ''' <param name="Felder">Felder, welche gelesen werden sollen</param>
    ''' <param name="Where">String, welcher die Auswahl definiert</param>
    <DispId(1610743832)>
    Function RecordSetLesen(<[In]> ByVal Felder As Object, <[In]> ByVal Where As String) As Object

    ''' <summary>
    ''' Liefert und Setzt die Position des Satzes in den Tabellen
    ''' </summary>
    <DispId(1610743833)>
    Property AbsolutePosition() As Integer

    ''' <summary>
    ''' Bestimmt, ob das Ende des Recordsets erreicht ist.
    ''' </summary>
    <DispId(1610743835)>
    ReadOnly Property EOF() As Boolean

    ''' <summary>
    ''' Bestimmt die Anzahl Rows, welche aus dem SQL-Statement gelesen wurden
    ''' </summary>
    <DispId(1610743836)>
    ReadOnly Property RowCount() As Integer


    ''' <summary>
    ''' Mit dieser Funktion kann eine Nummer aktiviert/gezogen werden
    ''' </summary>
    ''' <returns>Nummer, welche aus dem Nummernkreis gezogen wurde</returns>
    <DispId(1610743837)>
    Function NummerZiehen() As Integer

    ''' <summary>
    ''' Ermöglicht die Mutation von Datensätzen
    ''' </summary>
    <DispId(1610743838)>
    Sub Edit()

    ''' <summary>
    ''' Ermöglicht die Erfassung von neuen Datensätzen
    ''' </summary>
    ''' <param name="nNummer">Nummer des Eintrages welche vorgegeben werden kann [Optional]</param>
    <DispId(1610743839)>
    Sub AddNew(<[In]> Optional ByVal nNummer = Nothing)

    ''' <summary>
    ''' Speichert die editierten oder erfassten Datensätze
    ''' </summary>
    <DispId(1610743840)>
    Sub Update()

    ''' <summary>
    ''' Löscht den aktuellen Satz in der Tabelle
    ''' </summary>
    <DispId(1610743841)>
    Sub Delete(<[In]> Optional ByVal Nummer = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann durch einen Recordset gefahren werden
    ''' </summary>
    ''' <param name="nZeilen">Anzahl Zeilen, welche verschoben werden sollen</param>
    ''' <param name="KennungLesen">Bestimmt, ob das Objekt nach den Movement wieder gelesen werden soll [Optional]</param>
    <DispId(1610743842)>
    Sub Move(<[In]> ByVal nZeilen As Integer, <[In]> Optional ByVal KennungLesen As Object = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann der Cursor auf den ersten Datensatz eines Recordsets verschoben werden
    ''' </summary>
    ''' <param name="KennungLesen">Bestimmt, ob das Objekt nach den Movement wieder gelesen werden soll [Optional]</param>
    <DispId(1610743843)>
    Sub MoveFirst(<[In]> Optional ByVal KennungLesen = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann der Cursor auf den letzten Datensatz eines Recordsets verschoben werden.
    ''' </summary>
    ''' <param name="KennungLesen">Bestimmt, ob das Objekt nach den Movement wieder gelesen werden soll [Optional]</param>
    <DispId(1610743844)>
    Sub MoveLast(<[In]> Optional ByVal KennungLesen = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann der Cursor einen Datensatz vorwärts verschoben werden.
    ''' </summary>
    ''' <param name="KennungLesen">Bestimmt, ob das Objekt nach den Movement wieder gelesen werden soll [Optional]</param>
    <DispId(1610743845)>
    Sub MoveNext(<[In]> Optional ByVal KennungLesen = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann der Cursor um einen Satz rückwärts verschoben werden.
    ''' </summary>
    ''' <param name="KennungLesen">Bestimmt, ob das Objekt nach den Movement wieder gelesen werden soll [Optional]</param>
    <DispId(1610743846)>
    Sub MovePrevious(<[In]> Optional ByVal KennungLesen = Nothing)

    ''' <summary>
    ''' Mit dieser Funktion kann der aktuelle Datensatz wieder aufgelesen werden.
    ''' </summary>
    ''' <param name="nZeilen">Anzahl Zeilen welche wieder übertragen werden sollen (-1 = Alle)</param>
    <DispId(1610743847)>
    Sub Requery(<[In]> ByVal nZeilen As Integer)

    ''' <summary>
    ''' Fügt einen strukturierten String, welcher ins Objekt abgelegt wird und mit Export wieder übertragen werden kann ab
    ''' </summary>
    <DispId(1610743848)>
    Property StringRef() As String

    ''' <summary>
    ''' Bestimmt ob das Objekt sich selbst aus der ServerTable löscht. 
    ''' </summary>
    ''' <remarks>True: bleibt Residend; False: löscht sich automatisch aus der ServerTable (Default)</remarks>
    <DispId(1610743850)>
    Property NoDestroy() As Boolean
End Interface
