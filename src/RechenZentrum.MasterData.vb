Imports System.Runtime.InteropServices

Partial Public NotInheritable Class RechenZentrum
    Inherits PCSObject
    Implements PriteRia.IRechenZentrum

#Region "Auto Generated Stuff DO NOT EDIT"
''' <summary>
''' Alle Objekteigenschaften auf einmal lesen
''' </summary>
Public Sub RechenZentrumLesen(Optional ByRef nNummer As Object = Nothing, _
Optional ByRef sIK As Object = Nothing, _
Optional ByRef sName As Object = Nothing, _
Optional ByRef sStraße As Object = Nothing, _
Optional ByRef sPLZ As Object = Nothing, _
Optional ByRef sOrt As Object = Nothing, _
Optional ByRef sTelefon As Object = Nothing, _
Optional ByRef sHinweis As Object = Nothing, _
Optional ByRef sAnsprechpartner As Object = Nothing, _
Optional ByRef sAnsprechpartnerDirektruf As Object = Nothing, _
Optional ByRef sAnsprechpartnerTelefon As Object = Nothing, _
Optional ByRef sAnsprechpartnerFax As Object = Nothing, _
Optional ByRef sAnsprechpartnerVertreter As Object = Nothing, _
Optional ByRef vNachrichtenFilter As Object = Nothing, _
Optional ByRef vZertifikat As Object = Nothing, _
Optional ByRef vBindungen As Object = Nothing, _
Optional ByRef vVerschlüsselung As Object = Nothing, _
Optional ByRef sBundesland As Object = Nothing, _
Optional ByRef sKVBezirk As Object = Nothing, _
Optional ByRef HinweisText As Object = Nothing, _
Optional ByRef Kommunikation As Object = Nothing)
  Static s_ArgNames() As String = New String() {"nNummer", "sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichtenFilter", "vZertifikat", "vBindungen", "vVerschlüsselung", "sBundesland", "sKVBezirk", "HinweisText", "Kommunikation"}
  Try
    ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef(), "RechenZentrumLesen", s_ArgNames, nNummer, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichtenFilter, vZertifikat, vBindungen, vVerschlüsselung, sBundesland, sKVBezirk, HinweisText, Kommunikation)

  Catch myEx As PCSVBException
    Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

  End Try
End Sub


''' <summary>
''' Änderungsnachweis lesen
''' </summary>
Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, _
Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
Optional ByRef sZeitModifiziert As Object = Nothing, _
Optional ByRef sBenutzerModifiziert As Object = Nothing)
  Static s_ArgNames() As String = New String() {"sZeitHinzugefügt", "sBenutzerHinzugefügt", "sZeitModifiziert", "sBenutzerModifiziert"}
  Try
    ClntOrbHelper.prc_rvrvrvrv(Me.CheckRef(), "ModifikationsNachweisLesen", s_ArgNames, sZeitHinzugefügt, sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)

  Catch myEx As PCSVBException
    Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

  End Try
End Sub


''' <summary>
''' Alle Objekteigenschaften auf einmal schreiben
''' </summary>
Public Sub RechenZentrumSchreiben(Optional sIK As Object = Nothing, _
Optional sName As Object = Nothing, _
Optional sStraße As Object = Nothing, _
Optional sPLZ As Object = Nothing, _
Optional sOrt As Object = Nothing, _
Optional sTelefon As Object = Nothing, _
Optional sHinweis As Object = Nothing, _
Optional sAnsprechpartner As Object = Nothing, _
Optional sAnsprechpartnerDirektruf As Object = Nothing, _
Optional sAnsprechpartnerTelefon As Object = Nothing, _
Optional sAnsprechpartnerFax As Object = Nothing, _
Optional sAnsprechpartnerVertreter As Object = Nothing, _
Optional ByVal vNachrichtenFilter As Object = Nothing, _
Optional ByVal vVerschlüsselung As Object = Nothing, _
Optional sBundesland As Object = Nothing, _
Optional sKVBezirk As Object = Nothing, _
Optional HinweisText As Object = Nothing, _
Optional ByVal Kommunikation As Object = Nothing)
  Static s_ArgNames() As String = New String() {"sIK", "sName", "sStraße", "sPLZ", "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", "vNachrichtenFilter", "vVerschlüsselung", "sBundesland", "sKVBezirk", "HinweisText", "Kommunikation"}
  Try
    ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef(), "RechenZentrumSchreiben", s_ArgNames, sIK, sName, sStraße, sPLZ, sOrt, sTelefon, sHinweis, sAnsprechpartner, sAnsprechpartnerDirektruf, sAnsprechpartnerTelefon, sAnsprechpartnerFax, sAnsprechpartnerVertreter, vNachrichtenFilter, vVerschlüsselung, sBundesland, sKVBezirk, HinweisText, Kommunikation)

  Catch myEx As PCSVBException
    Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

  End Try
End Sub


Public ReadOnly Property Nummer() As Integer
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fnl_(Me.CheckRef(), "get_Nummer", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
End Property


''' <summary>
''' Zeitpunkt der Erstellung
''' </summary>
Public ReadOnly Property ZeitHinzugefügt() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ZeitHinzugefuegt", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
End Property


''' <summary>
''' Bearbeiter bei Erstellung
''' </summary>
Public ReadOnly Property BenutzerHinzugefügt() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_BenutzerHinzugefuegt", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
End Property


''' <summary>
''' Zeitpunkt der letzten Änderung
''' </summary>
Public ReadOnly Property ZeitModifiziert() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_ZeitModifiziert", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
End Property


''' <summary>
''' Bearbeiter bei letzter Änderung
''' </summary>
Public ReadOnly Property BenutzerModifiziert() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_BenutzerModifiziert", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
End Property


''' <summary>
''' Institutionskennzeichen
''' </summary>
Public Property IK() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_IK", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
  Set(ByVal Value As String)
    Static s_ArgNames() As String = New String() {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef(), "put_IK", s_ArgNames, Value)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Set
End Property


''' <summary>
''' Name des Rechenzentrums
''' </summary>
Public Property Name() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_Name", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
  Set(ByVal Value As String)
    Static s_ArgNames() As String = New String() {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef(), "put_Name", s_ArgNames, Value)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Set
End Property


''' <summary>
''' Straße des Rechenzentrums
''' </summary>
Public Property Straße() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_Strasse", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
  Set(ByVal Value As String)
    Static s_ArgNames() As String = New String() {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef(), "put_Strasse", s_ArgNames, Value)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Set
End Property


''' <summary>
''' Postleitzahl des Rechenzentrums
''' </summary>
Public Property PLZ() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_PLZ", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
  Set(ByVal Value As String)
    Static s_ArgNames() As String = New String() {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef(), "put_PLZ", s_ArgNames, Value)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Set
End Property


''' <summary>
''' Ort des Rechenzentrums
''' </summary>
Public Property Ort() As String
  Get
    Static s_ArgNames() As String = New String() {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef(), "get_Ort", s_ArgNames)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Get
  Set(ByVal Value As String)
    Static s_ArgNames() As String = New String() {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef(), "put_Ort", s_ArgNames, Value)

    Catch myEx As PCSVBException
      Throw New COMException(myEx.p_description, &H800A0000 + myEx.number)

    End Try
  End Set
End Property


#End Region


End Class
