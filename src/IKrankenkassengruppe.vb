Imports System.Runtime.InteropServices

''' KrankenkassenGruppe
<ComImport()> _
<Guid("251D591C-763E-58DE-A099-F661C931EEA1")> _
Public Interface IKrankenkassengruppe

   ''' Ergebnis als Struktur anfordern
   <DispId(1610743808)> _
   Function Export(Optional ByVal isStruktur = Nothing)

   ''' <summary>
   ''' Paired by name with Export above. Neither argument has an As clause, so any value, including
   ''' a structure that Export returned, is accepted as a VARIANT without a compile-time check. The
   ''' second argument is optional and arrives as Nothing when omitted. Import declares no return
   ''' value, so failure can only show as an exception raised from the COM call or in the object's
   ''' later state.
   ''' </summary>
   <DispId(1610743809)> _
   Sub Import(ByVal vVorgabe, _
     Optional ByVal vDummy = Nothing)

   ''' nur im Kontext eines ModulRecordSets definiert
   <DispId(1610743810)> _
   Function ObjektLeseFelder()

   ''' nur im Kontext eines ModulRecordSets definiert
   <DispId(1610743811)> _
   Function ObjektSchreibFelder()

   ''' nur im Kontext eines ModulRecordSets definiert
   <DispId(1610743812)> _
   Function ObjektIdentifikationsFelder()

   ''' Lesen aller Felder des Objektes
   <DispId(1610743813)> _
   Sub KrankenkassenGruppeLesen(             _
                                  Optional ByRef Nummer = Nothing, _
                                  Optional ByRef IK = Nothing, _
                                  Optional ByRef Name = Nothing, _
                                  Optional ByRef Straße = Nothing, _
                                  Optional ByRef PLZ = Nothing, _
                                  Optional ByRef Ort = Nothing, _
                                  Optional ByRef Telefon = Nothing, _
                                  Optional ByRef Hinweis = Nothing, _
                                  Optional ByRef AnsprechPartner = Nothing, _
                                  Optional ByRef AnsprechpartnerDirektruf = Nothing, _
                                  Optional ByRef AnsprechpartnerTelefon = Nothing, _
                                  Optional ByRef AnsprechpartnerFax = Nothing, _
                                  Optional ByRef AnsprechpartnerVertreter = Nothing, _
                                  Optional ByRef Bindungen = Nothing, _
                                  Optional ByRef InhausPartner = Nothing, _
                                  Optional ByRef KommunikationsPartner = Nothing, _
                                  Optional ByRef Typ = Nothing, _
                                  Optional ByRef IsExternerIP = Nothing, _
                                  Optional ByRef KostenträgerArt = Nothing, _
                                  Optional ByRef KostenträgerTyp = Nothing, _
                                  Optional ByRef Bundesland = Nothing, _
                                  Optional ByRef IsAnzeige = Nothing, _
                                  Optional ByRef IsKTIKersetzen = Nothing, _
                                  Optional ByRef ProduktionsAufnahme = Nothing, _
                                  Optional ByRef IsKOUBAbwarten301 = Nothing, _
                                  Optional ByRef IsLEinUNB302 = Nothing, _
                                  Optional ByRef KostenträgerRückmeldung = Nothing, _
                                  Optional ByRef IsKTIKersetzen302 = Nothing, _
                                  Optional ByRef IsKTIKersetzen105 = Nothing, _
                                  Optional ByRef IsKTIKersetzen295 = Nothing, _
                                  Optional ByRef KeinePrüfungAufKVDaten = Nothing, _
                                  Optional ByRef Nur1OPS301 = Nothing, _
                                  Optional ByRef HinweisText = Nothing _
                               )


   ''' Datensatzinformationen lesen.
   <DispId(1610743814)> _
   Sub ModifikationsNachweisLesen(          _
                                 Optional ByRef ZeitHinzugefügt = Nothing, _
                                 Optional ByRef BenutzerHinzugefügt = Nothing, _
                                 Optional ByRef ZeitModifiziert = Nothing, _
                                 Optional ByRef BenutzerModifiziert = Nothing _
                            )


   ''' Schreiben aller Felder des Objektes
   <DispId(1610743815)> _
   Sub KrankenkassenGruppeSchreiben( _
                                Optional ByRef Nummer = Nothing, _
                                Optional ByVal IK = Nothing, _
                                Optional ByVal Name = Nothing, _
                                Optional ByVal Straße = Nothing, _
                                Optional ByVal PLZ = Nothing, _
                                Optional ByVal Ort = Nothing, _
                                Optional ByVal Telefon = Nothing, _
                                Optional ByVal Hinweis = Nothing, _
                                Optional ByVal AnsprechPartner = Nothing, _
                                Optional ByVal AnsprechpartnerDirektruf = Nothing, _
                                Optional ByVal AnsprechpartnerTelefon = Nothing, _
                                Optional ByVal AnsprechpartnerFax = Nothing, _
                                Optional ByVal AnsprechpartnerVertreter = Nothing, _
                                Optional ByVal Typ = Nothing, _
                                Optional ByVal IsExternerIP = Nothing, _
                                Optional ByVal KostenträgerArt = Nothing, _
                                Optional ByVal KostenträgerTyp = Nothing, _
                                Optional ByVal Bundesland = Nothing, _
                                Optional ByVal IsAnzeige = Nothing, _
                                Optional ByVal IsKTIKersetzen = Nothing, _
                                Optional ByVal ProduktionsAufnahme = Nothing, _
                                Optional ByVal IsKOUBAbwarten301 = Nothing, _
                                Optional ByVal IsLEinUNB302 = Nothing, _
                                Optional ByVal KostenträgerRückmeldung = Nothing, _
                                Optional ByVal IsKTIKersetzen302 = Nothing, _
                                Optional ByVal IsKTIKersetzen105 = Nothing, _
                                Optional ByVal IsKTIKersetzen295 = Nothing, _
                                Optional ByVal KeinePrüfungAufKVDaten = Nothing, _
                                Optional ByVal Nur1OPS301 = Nothing, _
                                Optional ByVal HinweisText = Nothing _
                                )


   ''' Objekt-Identifikations-Feld
   <DispId(1610743816)> _
   ReadOnly Property Nummer As Integer

   ''' Feld Property
   <DispId(1610743817)> _
   Default Property Feld(ByVal sFeldName As String)

   ''' Kennung
   <DispId(1610743819)> _
   ReadOnly Property ObjektKennung

   ''' Eintrag of Object
   <DispId(1610743820)> _
   ReadOnly Property ObjektEintrag As String

   ''' Kriterien of Object
   <DispId(1610743821)> _
   ReadOnly Property ObjektKriterien

   ''' holt eine Liste zurück
   <DispId(1610743822)> _
   Function RecordSetAusgabe(Optional ByVal sFelder = Nothing)

   ''' <summary>
   ''' Takes no arguments and returns nothing, so its whole effect is a side effect on the COM
   ''' object or beyond it. It is the first of the key-related members, and unlike
   ''' ZertifikatSchlüsselAusDateiEinlesen it needs no input. Its DispId, like every other here,
   ''' must equal the one in the COM type library, because IDispatch calls are dispatched by that
   ''' number rather than by position.
   ''' </summary>
   <DispId(1610743823)> _
   Sub SchlüsselAbholen()


   ''' Server-Dienste
   '''
   ''' Die Ausführung der Methode löst die
   ''' Aufgaben dieses Dienstes aus.
   <DispId(1610743824)> _
   Sub SchlüsselBeantragen()

   ''' Server-Dienste
   '''
   ''' Die Ausführung der Methode löst die
   ''' Aufgaben dieses Dienstes aus.
   <DispId(1610743825)> _
   Sub CoCoNetSchlüsselÜbernehmen()


   ''' Schlüsselextraktion mit einem Prüfungszertifikat
   ''' Kartentyp	VPN2, Zertifikat
   <DispId(1610743826)> _
   Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)

   ''' OpenObject neu öffnen mit einer SessionId
   <DispId(1610743827)> _
   Sub OpenObject(ByVal sSessionId As String)

   ''' Objekt schließen, Session beenden und Daten abbauen
   <DispId(1610743828)> _
   Sub CloseObject()


   ''' neue Liste öffnen
   <DispId(1610743829)> _
   Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing)

   ''' aktuelle Liste schließen
   <DispId(1610743830)> _
   Sub CloseRecordSet()

   ''' Liste 
   <DispId(1610743831)> _
   Property RecordSet(ByVal sFelder)

   ''' Datenobjekt ausgeben
   <DispId(1610743833)> _
   Function Objekt(Optional ByVal sFelder = Nothing)

   ''' holt die Liste zurück
   <DispId(1610743834)> _
   ReadOnly Property Liste

   ' '' Felddaten lesen
   <DispId(1610743835)> _
   Function FeldLesen(ByRef Feld As String, ByVal Where As String)

   ' '' Felddaten lesen
   <DispId(1610743836)> _
   Function FelderLesen(ByVal Felder As Object, ByVal Where As String)

   ' '' Felddaten lesen
   <DispId(1610743837)> _
   Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String)

   ''' Satzzeiger
   <DispId(1610743838)> _
   Property AbsolutePosition As Integer

   ''' Ende der Liste
   <DispId(1610743840)> _
   ReadOnly Property EOF As Boolean

   ''' Anzahl der Zeilen
   <DispId(1610743841)> _
   ReadOnly Property RowCount As Integer

   ''' Nummer Ziehen
   <DispId(1610743842)> _
   Function NummerZiehen() As Integer

   ' '' Edit
   <DispId(1610743843)> _
   Sub Edit()

   ''' AddNew
   <DispId(1610743844)> _
   Sub AddNew(Optional ByVal nNummer = Nothing)

   ''' Update
   <DispId(1610743845)> _
   Sub Update()

   ''' Delete
   <DispId(1610743846)> _
   Sub Delete(Optional ByVal Nummer = Nothing)

   ''' Move
   <DispId(1610743847)> _
   Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
   ''' MoveFirst
   <DispId(1610743848)> _
   Sub MoveFirst(Optional ByVal KennungLesen = Nothing)

   ''' MoveLast
   <DispId(1610743849)> _
   Sub MoveLast(Optional ByVal KennungLesen = Nothing)

   ''' MoveNext
   <DispId(1610743850)> _
   Sub MoveNext(Optional ByVal KennungLesen = Nothing)

   ''' MovePrevious
   <DispId(1610743851)> _
   Sub MovePrevious(Optional ByVal KennungLesen = Nothing)

   ''' <summary>
   ''' Like Move, it takes a required row count typed Integer. Unlike Move and the MoveFirst to
   ''' MovePrevious calls, it has no optional KennungLesen argument. The count is passed ByVal, so
   ''' nothing the COM side does to it is seen by the caller.
   ''' </summary>
   <DispId(1610743852)> _
   Sub Requery(ByVal nZeilen As Integer)


   ''' <summary>
   ''' Read-write and typed String, whereas the IK arguments of KrankenkassenGruppeLesen and
   ''' KrankenkassenGruppeSchreiben have no As clause and travel as Object. As after Feld, RecordSet
   ''' and AbsolutePosition, the DispId following this read-write property is skipped, so the
   ''' numbers do not follow simply from declaration order: this property takes 1610743853, and
   ''' StringRef takes 1610743855, not 1610743854.
   ''' </summary>
   <DispId(1610743853)> _
   Property IK As String


   ''' <summary>
   ''' Another read-write String property. Its DispId 1610743855 is again followed by an unused
   ''' number, 1610743856, before NoDestroy. Changing any of these numbers stops late-bound clients,
   ''' which invoke members by DispId, from reaching the intended member.
   ''' </summary>
   <DispId(1610743855)> _
   Property StringRef As String


   ''' <summary>
   ''' Last member, a read-write Boolean with DispId 1610743857. Unlike the read-only EOF, it has a
   ''' setter, so callers may assign it. Because the interface is dual, a member added after this
   ''' one leaves the vtable slots of all existing members where they are.
   ''' </summary>
   <DispId(1610743857)> _
   Property NoDestroy As Boolean

End Interface
 
