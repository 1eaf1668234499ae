Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
  Inherits PCSObject
  Implements ISession

  ''' <summary>
  ''' Each lookup below passes its argument unchanged to the server method of the same name. The
  ''' untyped parameter is Object, so a COM caller may pass any Variant.
  ''' </summary>
  Function dbNachrichtenTypZuordnung(nNummer) Implements ISession.dbNachrichtenTypZuordnung
    ' Static locals are built once per method and reused on every call. Keep the names in the same
    ' order as the arguments passed after them.
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbNachrichtenTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      ' Only PCSVBException is translated here; any other exception leaves unchanged. The HRESULT
      ' is 0x800A0000 plus the server's error number, so number 13 gives -2146828275 (0x800A000D),
      ' which VB-style COM callers read back as error 13.
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbReferenzFeldTyp(nNummer) Implements ISession.dbReferenzFeldTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbReferenzFeldTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbReferenzObjektTyp(nNummer) Implements ISession.dbReferenzObjektTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbReferenzObjektTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbRegelnFachverfahren(nNummer) Implements ISession.dbRegelnFachverfahren
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbRegelnFachverfahren", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTyp(nNummer) Implements ISession.dbSegmentGruppenTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypVariante(nNummer) Implements ISession.dbSegmentGruppenTypVariante
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypVariante", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypVariantenVorgabe(nNummer) Implements ISession.dbSegmentGruppenTypVariantenVorgabe
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypVariantenVorgabe", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypZuordnung(nNummer) Implements ISession.dbSegmentGruppenTypZuordnung
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTyp(nNummer) Implements ISession.dbSegmentTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTypVariante(nNummer) Implements ISession.dbSegmentTypVariante
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTypVariante", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTypVariantenVorgabe(nNummer) Implements ISession.dbSegmentTypVariantenVorgabe
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTypVariantenVorgabe", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  ''' <summary>
  ''' This is the only lookup keyed by a segment type variant rather than by nNummer. The remote
  ''' argument name must stay "vSegmentTypVariante".
  ''' </summary>
  Function dbSegmentFelder(vSegmentTypVariante) Implements ISession.dbSegmentFelder
    Static asNamen As String() = New String() {"vSegmentTypVariante"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFelder", asNamen, vSegmentTypVariante)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentFeldTyp(nNummer) Implements ISession.dbSegmentFeldTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFeldTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentFeldTypZuordnung(nNummer) Implements ISession.dbSegmentFeldTypZuordnung
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFeldTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVersandEinheitsTyp(nNummer) Implements ISession.dbVersandEinheitsTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVersandEinheitsTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVerfahrensKennung(nNummer) Implements ISession.dbVerfahrensKennung
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVerfahrensKennung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVerfahrenTyp(nNummer) Implements ISession.dbVerfahrenTyp
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVerfahrenTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbBenutzer(nNummer) Implements ISession.dbBenutzer
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbBenutzer", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbModul(nNummer) Implements ISession.dbModul
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbModul", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  ''' <summary>
  ''' Unlike the lookups above, this parameter is typed String, so a COM caller's Variant is
  ''' converted to a string before the call.
  ''' </summary>
  Function StrukturTabellenListe(sStrukturTabelle As String) Implements ISession.StrukturTabellenListe
    Static asNamen As String() = New String() {"sStrukturTabelle"}
    Try
      Return ClntOrbHelper.fnv_vs(CheckRef(), "StrukturTabellenListe", asNamen, sStrukturTabelle)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  ''' <summary>
  ''' Both arguments are optional. An omitted one reaches the server as Nothing, not as an empty
  ''' string or zero.
  ''' </summary>
  Sub StrukturTabellenErneutLaden(Optional sStrukturTabelle = Nothing, Optional lNummer = Nothing) Implements ISession.StrukturTabellenErneutLaden
    ' There are two names because both arguments are always sent, even when omitted.
    Static asNamen As String() = New String() {"sStrukturTabelle", "lNummer"}
    Try
      ClntOrbHelper.prc_vvvv(CheckRef(), "StrukturTabellenErneutLaden", asNamen, sStrukturTabelle, lNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub
  Function NutzerBereich() As String Implements ISession.NutzerBereich
    ' This is a zero-length array, not Nothing, because the server method takes no arguments.
    Static asNamen As String() = New String(-1) {}
    Try
      Return ClntOrbHelper.fns_(CheckRef(), "NutzerBereich", asNamen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
End Class
