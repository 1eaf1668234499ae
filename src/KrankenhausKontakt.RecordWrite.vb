' Gives .NET callers a typed, record-based way to write a hospital contact: RecordSchreiben takes
' a single Record and hands all of its fields to KrankenhausKontaktSchreiben, which does the work.
' ComVisible(False) hides this method from COM clients, so they must call
' KrankenhausKontaktSchreiben directly with the individual values. The method holds no state of
' its own and adds no checks or conversions. Any validation or error handling is whatever
' KrankenhausKontaktSchreiben does with the values it receives.
Option Explicit On
Imports VBOrb
Imports System.Runtime.InteropServices

''' <summary>
''' Kontakt Krankenhaus (Partial Class)
''' </summary>
Partial Public NotInheritable Class KrankenhausKontakt
    Inherits PCSObject
    Implements IKrankenhausKontakt

#Region "KrankenhausKontakt.Record"

    ''' <summary>
    ''' IKrankenhausKontakt.RecordSchreiben: Klassensichere Variante von KrankenhausKontaktSchreiben.
    ''' </summary>
    ''' <param name="r">KrankenhausKontakt.Record</param>
    <ComVisible(False)>
    Public Sub RecordSchreiben(r As Record) Implements IKrankenhausKontakt.RecordSchreiben
        ' The 57 arguments are passed by position, so their order must match the parameter list of
        ' KrankenhausKontaktSchreiben exactly. Many neighbouring fields share a type, such as the
        ' dLizenz dates, the bOk flags and the sAnsprechpartner strings. Swapping two of them
        ' would still compile but would store each value under the wrong field. When a field is
        ' added to Record, it also has to be inserted here at the matching position. Otherwise it
        ' is never passed on, and the call fails to compile once the parameter count differs.
        KrankenhausKontaktSchreiben(r.sIK,
                                    r.sName,
                                    r.sBundesland,
                                    r.lPostleitzahl,
                                    r.sOrt,
                                    r.sStraße,
                                    r.sStatus,
                                    r.sKIS,
                                    r.sIXRORIOVersion,
                                    r.lKontaktZahl,
                                    r.dZeitpunktErsterKontakt,
                                    r.dZeitpunktLetzterKontakt,
                                    r.sAnsprechpartnerAnrede,
                                    r.sAnsprechpartnerVorname,
                                    r.sAnsprechpartnerVorname2,
                                    r.sAnsprechpartnerNachname,
                                    r.sAnsprechpartnerPosition,
                                    r.sAnsprechpartnerFax,
                                    r.sAnsprechpartnerTelefongeschäftlich,
                                    r.sAnsprechpartnerTelefonprivat,
                                    r.sAnsprechpartnerMobiltelefon,
                                    r.sAnsprechpartnerEMailAdresse,
                                    r.vAnsprechpartnerAnmerkung,
                                    r.sKommentar,
                                    r.dLizenz3011,
                                    r.dLizenz301PKV,
                                    r.dLizenz3014,
                                    r.dLizenz302,
                                    r.dLizenz300,
                                    r.dLizenzFTAM,
                                    r.dLizenzX400,
                                    r.dLizenzBasis,
                                    r.dLizenzL4L5,
                                    r.dLizenz105,
                                    r.dLizenzDALE,
                                    r.dLizenzQS,
                                    r.dLizenz295,
                                    r.sKommunikationsweg,
                                    r.lBettenzahl,
                                    r.dLetzterNeustart,
                                    r.sIKServer,
                                    r.sNameServer,
                                    r.bSchlüsselVorhanden,
                                    r.dSchlüsselGültigBis,
                                    r.sDBTyp,
                                    r.bSperrung,
                                    r.lDelay,
                                    r.bSchlüsselOk,
                                    r.bLizenzOk,
                                    r.bVerarbeitungOk,
                                    r.bFehlOk,
                                    r.bGekündigt,
                                    r.bAMBO,
                                    r.sBACKOZeiten,
                                    r.bNurFehler,
                                    r.sVerarbeitungsInfo,
                                    r.vWeitereDaten)
    End Sub

#End Region

End Class
