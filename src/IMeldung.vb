Imports System.Runtime.InteropServices

''' <summary>
''' COM-imported interface. The Guid must equal the interface IID in the component's type library.
''' Declaration order fixes the vtable layout, so members must not be reordered, inserted between
''' others or removed.
''' </summary>
<ComImport, Guid("39A10CF0-026E-563E-BA46-B99ACE348A67")> _
Public Interface IMeldung
    ''' <summary>
    ''' Late-bound callers dispatch by these DispIds, so each must match the type library and never
    ''' be renumbered. Ids step by two after every read-write property, so gaps in the sequence are
    ''' expected and are not free ids.
    ''' </summary>
    <DispId(1610743808)> _
    Function Export(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal isStruktur As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743809)> _
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal vDummy As [Object])
    <DispId(1610743810)> _
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743811)> _
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743812)> _
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743813)> _
    Sub MeldungLesen(<[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef nNummer As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sKennung As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sBetreff As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef lBenutzer As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef vMeldung As [Object], _
     <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef dDatumErstellt As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef dDatumGesehen As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef dDatumGelöscht As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef dDatumAntwort As [Object], _
     <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sObjektTyp As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sObjektInstanz As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sStatus As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef dDatumEMail As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sEMail As [Object])
    <DispId(1610743814)> _
    Sub ModifikationsNachweisLesen(<[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sZeitHinzugefügt As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sBenutzerHinzugefügt As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sZeitModifiziert As [Object], <[Optional], [In], Out, MarshalAs(UnmanagedType.Struct)> ByRef sBenutzerModifiziert As [Object])
    <DispId(1610743815)> _
    Sub MeldungSchreiben(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sKennung As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sBetreff As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal lBenutzer As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal vMeldung As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal dDatumErstellt As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal dDatumGesehen As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal dDatumGelöscht As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal dDatumAntwort As [Object], _
     <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sObjektTyp As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sObjektInstanz As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sStatus As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal dDatumEMail As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sEMail As [Object])
    <DispId(1610743816)> _
    ReadOnly Property Nummer() As Integer
    <DispId(1610743817)> _
    ReadOnly Property ZeitHinzugefügt() As String
    <DispId(1610743818)> _
    ReadOnly Property BenutzerHinzugefügt() As String
    <DispId(1610743819)> _
    ReadOnly Property ZeitModifiziert() As String
    <DispId(1610743820)> _
    ReadOnly Property BenutzerModifiziert() As String
    <DispId(1610743821)> _
    Property Kennung() As String
    <DispId(1610743823)> _
    Property Betreff() As String
    <DispId(1610743825)> _
    Property Benutzer() As Integer
    ''' <summary>
    ''' DateTime properties cross the COM boundary as COM DATE values.
    ''' </summary>
    <DispId(1610743827)> _
    Property DatumErstellt() As DateTime
    <DispId(1610743829)> _
    Property DatumGesehen() As DateTime
    <DispId(1610743831)> _
    Property DatumGelöscht() As DateTime
    <DispId(1610743833)> _
    Property DatumAntwort() As DateTime
    <DispId(1610743835)> _
    Property ObjektTyp() As String
    <DispId(1610743837)> _
    Property ObjektInstanz() As String
    <DispId(1610743839)> _
    Property Meldung() As [Object]
    <DispId(1610743841)> _
    Property Status() As String
    <DispId(1610743843)> _
    Property DatumEMail() As DateTime
    <DispId(1610743845)> _
    Property EMail() As String
    <DispId(1610743847)> _
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As [Object]
    <DispId(1610743849)> _
    ReadOnly Property ObjektKennung() As [Object]
    <DispId(1610743850)> _
    ReadOnly Property ObjektEintrag() As String
    <DispId(1610743851)> _
    ReadOnly Property ObjektKriterien() As [Object]
    <DispId(1610743852)> _
    Function RecordSetAusgabe(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743853)> _
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    <DispId(1610743854)> _
    Sub CloseObject()
    <DispId(1610743855)> _
    Sub OpenRecordSet(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sWhere As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sSortedBy As [Object], <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal bNoReadFirst As [Object])
    <DispId(1610743856)> _
    Sub CloseRecordSet()
    <DispId(1610743857)> _
    Function ObjektLeseFelderAnzahl() As Integer
    <DispId(1610743858)> _
    Function ObjektSchreibFelderAnzahl() As Integer
    <DispId(1610743859)> _
    Sub set_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object], <[In], MarshalAs(UnmanagedType.Struct)> ByVal vWert As [Object])
    <DispId(1610743859)> _
    Function get_RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743861)> _
    Function Objekt(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743862)> _
    ReadOnly Property Liste() As [Object]
    <DispId(1610743863)> _
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743864)> _
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743865)> _
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743866)> _
    Property AbsolutePosition() As Integer
    <DispId(1610743868)> _
    ReadOnly Property BOF() As Boolean
    <DispId(1610743869)> _
    ReadOnly Property Count() As Integer
    <DispId(1610743870)> _
    ReadOnly Property [EOF]() As Boolean
    <DispId(1610743871)> _
    ReadOnly Property LockEdits() As Boolean
    <DispId(1610743872)> _
    ReadOnly Property NameEnvironment() As String
    <DispId(1610743873)> _
    ReadOnly Property NameConnection() As String
    <DispId(1610743874)> _
    ReadOnly Property NameRecordSet() As String
    <DispId(1610743875)> _
    Property PercentPosition() As Single
    <DispId(1610743877)> _
    ReadOnly Property Restartable() As Boolean
    <DispId(1610743878)> _
    ReadOnly Property RowCount() As Integer
    <DispId(1610743879)> _
    ReadOnly Property Updatable() As Integer
    <DispId(1610743880)> _
    Function NummerZiehen() As Integer
    <DispId(1610743881)> _
    Sub Edit()
    <DispId(1610743882)> _
    Sub AddNew(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal nNummer As [Object])
    <DispId(1610743883)> _
    Sub Update()
    <DispId(1610743884)> _
    Sub Delete()
    <DispId(1610743885)> _
    Sub Move(<[In]> ByVal nZeilen As Integer, <[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As [Object])
    <DispId(1610743886)> _
    Sub MoveFirst(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As [Object])
    <DispId(1610743887)> _
    Sub MoveLast(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As [Object])
    <DispId(1610743888)> _
    Sub MoveNext(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As [Object])
    <DispId(1610743889)> _
    Sub MovePrevious(<[Optional], [In], MarshalAs(UnmanagedType.Struct)> ByVal KennungLesen As [Object])
    <DispId(1610743890)> _
    Sub Requery(<[In]> ByVal nZeilen As Integer)
    <DispId(1610743891)> _
    Property StringRef() As String
    <DispId(1610743893)> _
    Property NoDestroy() As Boolean
End Interface
