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
    Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]
    ''' <summary>
    ''' Import takes a required VARIANT in vVorgabe and an optional one in vDummy. Because the
    ''' optional default is Nothing, a VB caller that leaves vDummy out sends an empty VARIANT
    ''' instead of a missing-argument marker.
    ''' </summary>
    <DispId(1610743809)> _
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As [Object], <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As [Object] = Nothing)
    ''' <summary>
    ''' ObjektLeseFelder, ObjektSchreibFelder and ObjektIdentifikationsFelder take no arguments, and
    ''' each returns one VARIANT. Any array the component places inside must be unpacked by the
    ''' caller from that Object.
    ''' </summary>
    <DispId(1610743810)> _
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743811)> _
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743812)> _
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> [Object]
    ''' <summary>
    ''' All fourteen parameters are optional VARIANTs passed ByRef with In and Out. Whatever the
    ''' component writes into them is written back into the caller's variables after the call. A
    ''' caller names only the ones it wants, and each omitted one gets a temporary Nothing that is
    ''' then discarded.
    ''' </summary>
    <DispId(1610743813)> _
    Sub MeldungLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBetreff As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lBenutzer As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef vMeldung As [Object] = Nothing, _
     <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef dDatumErstellt As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef dDatumGesehen As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef dDatumGelöscht As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef dDatumAntwort As [Object] = Nothing, _
     <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sObjektTyp As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sObjektInstanz As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sStatus As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef dDatumEMail As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sEMail As [Object] = Nothing)
    ''' <summary>
    ''' These four VARIANTs are also ByRef In/Out, so results come back through the arguments rather
    ''' than a return value.
    ''' </summary>
    <DispId(1610743814)> _
    Sub ModifikationsNachweisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As [Object] = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As [Object] = Nothing)
    ''' <summary>
    ''' The parameter list repeats MeldungLesen without nNummer, leaving thirteen VARIANTs. All are
    ''' ByVal and In only, so nothing the component does to them reaches the caller.
    ''' </summary>
    <DispId(1610743815)> _
    Sub MeldungSchreiben(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sBetreff As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal lBenutzer As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vMeldung As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal dDatumErstellt As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal dDatumGesehen As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal dDatumGelöscht As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal dDatumAntwort As [Object] = Nothing, _
     <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sObjektTyp As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sObjektInstanz As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sStatus As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal dDatumEMail As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sEMail As [Object] = Nothing)
    ''' <summary>
    ''' Nummer has a getter only, so it uses a single id, 1610743816. The read-only members after it
    ''' run through 1610743820 with no gaps.
    ''' </summary>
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
    ''' <summary>
    ''' Kennung is read-write, so it holds 1610743821 and the next member, Betreff, starts at
    ''' 1610743823.
    ''' </summary>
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
    ''' <summary>
    ''' Meldung is typed Object rather than a fixed type, so it carries a VARIANT of whatever type
    ''' the component holds. This matches the Object-typed vMeldung parameter in MeldungLesen and
    ''' MeldungSchreiben.
    ''' </summary>
    <DispId(1610743839)> _
    Property Meldung() As [Object]
    <DispId(1610743841)> _
    Property Status() As String
    <DispId(1610743843)> _
    Property DatumEMail() As DateTime
    <DispId(1610743845)> _
    Property EMail() As String
    ''' <summary>
    ''' Feld is the Default property, so VB code can write obj("Name") for obj.Feld("Name") for both
    ''' reading and assigning. The field name crosses as a BSTR.
    ''' </summary>
    <DispId(1610743847)> _
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As [Object]
    ''' <summary>
    ''' Because Feld is read-write it spans two ids, which puts ObjektKennung at 1610743849. From
    ''' here, ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and step by one.
    ''' </summary>
    <DispId(1610743849)> _
    ReadOnly Property ObjektKennung() As [Object]
    <DispId(1610743850)> _
    ReadOnly Property ObjektEintrag() As String
    <DispId(1610743851)> _
    ReadOnly Property ObjektKriterien() As [Object]
    ''' <summary>
    ''' sFelder is optional; when it is omitted, the component receives an empty VARIANT.
    ''' </summary>
    <DispId(1610743852)> _
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]
    ''' <summary>
    ''' The session id is required and is marshalled as a BSTR, unlike most other arguments here,
    ''' which are VARIANTs.
    ''' </summary>
    <DispId(1610743853)> _
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    <DispId(1610743854)> _
    Sub CloseObject()
    ''' <summary>
    ''' All three arguments are optional VARIANTs. bNoReadFirst is typed Object rather than Boolean,
    ''' so any VARIANT value reaches the component unchanged.
    ''' </summary>
    <DispId(1610743855)> _
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As [Object] = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As [Object] = Nothing)
    <DispId(1610743856)> _
    Sub CloseRecordSet()
    <DispId(1610743857)> _
    Function ObjektLeseFelderAnzahl() As Integer
    <DispId(1610743858)> _
    Function ObjektSchreibFelderAnzahl() As Integer
    ''' <summary>
    ''' RecordSet is a parameterized read-write property: both the getter and the setter take
    ''' sFelder. In VB the assignment form is obj.RecordSet(felder) = value, and the property
    ''' occupies ids 1610743859 and 1610743860.
    ''' </summary>
    <DispId(1610743859)> _
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As [Object]) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743861)> _
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As [Object] = Nothing) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743862)> _
    ReadOnly Property Liste() As [Object]
    ''' <summary>
    ''' Feld is a ByRef In/Out BSTR, so the component can replace the string in the caller's
    ''' variable. Where is required and cannot be omitted.
    ''' </summary>
    <DispId(1610743863)> _
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743864)> _
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    <DispId(1610743865)> _
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As [Object], <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> [Object]
    ''' <summary>
    ''' AbsolutePosition is read-write Integer (32-bit), so BOF follows two ids later at 1610743868.
    ''' </summary>
    <DispId(1610743866)> _
    Property AbsolutePosition() As Integer
    <DispId(1610743868)> _
    ReadOnly Property BOF() As Boolean
    <DispId(1610743869)> _
    ReadOnly Property Count() As Integer
    ''' <summary>
    ''' The brackets escape the identifier so it does not clash with the VB EOF function. The name
    ''' seen through the interface is still EOF.
    ''' </summary>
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
    ''' <summary>
    ''' PercentPosition is a read-write Single (32-bit float), which is why Restartable sits at
    ''' 1610743877 rather than 1610743876.
    ''' </summary>
    <DispId(1610743875)> _
    Property PercentPosition() As Single
    <DispId(1610743877)> _
    ReadOnly Property Restartable() As Boolean
    <DispId(1610743878)> _
    ReadOnly Property RowCount() As Integer
    <DispId(1610743879)> _
    ReadOnly Property Updatable() As Integer
    ''' <summary>
    ''' NummerZiehen takes no arguments and returns a plain 32-bit Integer, not a VARIANT.
    ''' </summary>
    <DispId(1610743880)> _
    Function NummerZiehen() As Integer
    <DispId(1610743881)> _
    Sub Edit()
    ''' <summary>
    ''' nNummer is an optional VARIANT; leaving it out passes an empty VARIANT.
    ''' </summary>
    <DispId(1610743882)> _
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As [Object] = Nothing)
    <DispId(1610743883)> _
    Sub Update()
    <DispId(1610743884)> _
    Sub Delete()
    ''' <summary>
    ''' nZeilen is a required 32-bit Integer passed by value without MarshalAs. KennungLesen is the
    ''' same optional VARIANT that every Move method accepts.
    ''' </summary>
    <DispId(1610743885)> _
    Sub Move(<[In]> ByVal nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing)
    <DispId(1610743886)> _
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing)
    <DispId(1610743887)> _
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing)
    <DispId(1610743888)> _
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing)
    <DispId(1610743889)> _
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As [Object] = Nothing)
    ''' <summary>
    ''' Requery takes its row count as a required Integer, with no optional arguments.
    ''' </summary>
    <DispId(1610743890)> _
    Sub Requery(<[In]> ByVal nZeilen As Integer)
    ''' <summary>
    ''' StringRef is read-write, so its ids are 1610743891 and 1610743892, and NoDestroy starts at
    ''' 1610743893.
    ''' </summary>
    <DispId(1610743891)> _
    Property StringRef() As String
    ''' <summary>
    ''' NoDestroy is a read-write Boolean and holds the last slot in the vtable.
    ''' </summary>
    <DispId(1610743893)> _
    Property NoDestroy() As Boolean
End Interface
