' Exposes lookup calls on Session: each method sends its own name as a string to ClntOrbHelper,
' along with the result of CheckRef(), an array of parameter names and the caller's values, and
' returns whatever the helper returns. The only state a method keeps is its cached name array.
' Failures arrive as PCSVBException and are rethrown as COMException, so callers see a COM error
' code instead of the helper's exception type. Every method has the same try/rethrow shape, so a
' new lookup means copying a block and changing the name string and the names array together.
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class Session
  Inherits PCSObject
  Implements ISession

  ''' <summary>
  ''' The parameter and the result are untyped, so both are Object and any value, Nothing included,
  ''' is passed on without a check here.
  ''' </summary>
  Function dbNachrichtenTypZuordnung(nNummer)
    ' A Static local in an instance method is created once per Session instance and reused on
    ' later calls. Its entries must stay in the same order as the values handed to the helper.
    Static asNamen As String() = New String() {"nNummer"}
    Try
      ' The helper receives only this string literal, not the method itself, so renaming the
      ' method without changing the literal still calls the old remote operation name.
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbNachrichtenTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      ' The COM error code is the fixed base plus the exception's number, so e.number 5 gives
      ' -2146828288 + 5 = -2146828283, and the description text is carried over unchanged. Every
      ' method in this class maps errors the same way.
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbReferenzFeldTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbReferenzFeldTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbReferenzObjektTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbReferenzObjektTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbRegelnFachverfahren(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbRegelnFachverfahren", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypVariante(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypVariante", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypVariantenVorgabe(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypVariantenVorgabe", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentGruppenTypZuordnung(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentGruppenTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTypVariante(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTypVariante", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentTypVariantenVorgabe(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentTypVariantenVorgabe", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentFelder(vSegmentTypVariante)
    ' Unlike its neighbours, this method sends vSegmentTypVariante as the parameter name, matching
    ' its own parameter rather than nNummer.
    Static asNamen As String() = New String() {"vSegmentTypVariante"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFelder", asNamen, vSegmentTypVariante)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentFeldTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFeldTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbSegmentFeldTypZuordnung(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbSegmentFeldTypZuordnung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVersandEinheitsTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVersandEinheitsTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVerfahrensKennung(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVerfahrensKennung", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbVerfahrenTyp(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbVerfahrenTyp", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbBenutzer(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbBenutzer", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function dbModul(nNummer)
    Static asNamen As String() = New String() {"nNummer"}
    Try
      Return ClntOrbHelper.fnv_vv(CheckRef(), "dbModul", asNamen, nNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  Function StrukturTabellenListe(sStrukturTabelle As String)
    Static asNamen As String() = New String() {"sStrukturTabelle"}
    Try
      ' The argument is declared As String and goes through fnv_vs instead of fnv_vv, the only
      ' lookup here with a typed argument.
      Return ClntOrbHelper.fnv_vs(CheckRef(), "StrukturTabellenListe", asNamen, sStrukturTabelle)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
  ''' <summary>
  ''' Both optional arguments default to Nothing and are forwarded as they are, so an omitted one is
  ''' sent as Nothing. As a Sub it returns nothing, so the only outcome a caller can see is a thrown
  ''' COMException.
  ''' </summary>
  Sub StrukturTabellenErneutLaden(Optional sStrukturTabelle = Nothing, Optional lNummer = Nothing)
    ' The two names are listed in the same order as the two values passed below, so changing the
    ' order of only one list would pair each value with the wrong name.
    Static asNamen As String() = New String() {"sStrukturTabelle", "lNummer"}
    Try
      ClntOrbHelper.prc_vvvv(CheckRef(), "StrukturTabellenErneutLaden", asNamen, sStrukturTabelle, lNummer)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Sub
  Function NutzerBereich() As String
    ' The -1 is the upper bound, so this array has zero length and the helper gets no parameter
    ' names for this call without arguments.
    Static asNamen As String() = New String(-1) {}
    Try
      ' Unlike the lookups above, which return Object, this one uses fns_ and is declared As
      ' String.
      Return ClntOrbHelper.fns_(CheckRef(), "NutzerBereich", asNamen)
    Catch e As PCSVBException
      Throw New COMException(e.p_description, -2146828288 + e.number)
    End Try
  End Function
End Class
