' Declares a COM interface for a catalog record object so .NET code can call it without a separate
' interop assembly. Field values can be reached three ways: one named property per field, the
' default indexed Feld property, and the bulk Lesen/Schreiben methods. Recordset members
' (OpenRecordSet, the Move family, Edit, AddNew, Update, Delete) and position flags such as BOF,
' EOF and Count sit beside them. Every member is marshaled as BSTR, VARIANT or a plain Integer,
' Boolean or Single, and carries a fixed DispId.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier makes this an embedded type that is matched to the COM interface
''' by its GUID alone, so the GUID must stay exactly as given. Because the interface keeps the
''' default dual layout, early-bound calls use vtable slots in declaration order, so members must
''' not be reordered or removed, and their signatures must not change.
''' </summary>
<ComImport(), Guid("53E88DB3-841E-59DF-AAAC-14FAD9651B3A"), TypeIdentifier()>
Public Interface ILeistungsKatalog302
    
    ''' <summary>
    ''' Late-bound callers dispatch on these DispId values, so each must stay as declared.
    ''' UnmanagedType.Struct maps Object to a VARIANT, and leaving out isStruktur sends Nothing.
    ''' </summary>
    <DispId(1610743808)>
    Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743809)>
    Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> ByVal vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal vDummy As Object = Nothing)
    
    <DispId(1610743810)>
    Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743811)>
    Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743812)>
    Function ObjektIdentifikationsFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Every parameter is a ByRef VARIANT marked In and Out, so the object can write each field
    ''' back into the caller's variables. Any argument the caller leaves out is replaced by a VB
    ''' temporary, and the value written to it is dropped. This method alone among the bulk methods
    ''' starts with nNummer, which matches the read-only Nummer property.
    ''' </summary>
    <DispId(1610743813)>
    Sub LeistungsKatalog302Lesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef nNummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sKennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sTyp As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lAnzahl As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lUhrzeitVon As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lUhrzeitBis As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef lBetrag As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef bIsMwSt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sDatumLE As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZusatz As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sTypLeistungserbringer As Object = Nothing)
    
    <DispId(1610743814)>
    Sub ModifikationsNachweisLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerHinzugefügt As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sZeitModifiziert As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef sBenutzerModifiziert As Object = Nothing)
    
    ''' <summary>
    ''' Takes the same fields as LeistungsKatalog302Lesen except nNummer, all ByVal, so nothing
    ''' flows back to the caller. Positional arguments bind in this order, so the order must match
    ''' the COM signature.
    ''' </summary>
    <DispId(1610743815)>
    Sub LeistungsKatalog302Schreiben(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sKennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sTyp As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal lAnzahl As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal lUhrzeitVon As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal lUhrzeitBis As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal lBetrag As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bIsMwSt As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sDatumLE As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sZusatz As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sTypLeistungserbringer As Object = Nothing)
    ''' <summary>
    ''' Read-only properties have only a getter and use one DispId each, which is why 1610743816 to
    ''' 1610743820 follow one another without gaps.
    ''' </summary>
    <DispId(1610743816)>
    ReadOnly Property Nummer As Integer
    <DispId(1610743817)>
    ReadOnly Property ZeitHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743818)>
    ReadOnly Property BenutzerHinzugefügt As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743819)>
    ReadOnly Property ZeitModifiziert As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743820)>
    ReadOnly Property BenutzerModifiziert As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' A read-write property takes two ids in this numbering. For example, Kennung is 1610743821
    ''' and the next member, Typ, is 1610743823. The same skip repeats after every read-write
    ''' property below.
    ''' </summary>
    <DispId(1610743821)>
    Property Kennung As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743823)>
    Property Typ As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743825)>
    Property Anzahl As Integer
    
    <DispId(1610743827)>
    Property UhrzeitVon As Integer
    
    <DispId(1610743829)>
    Property UhrzeitBis As Integer
    
    <DispId(1610743831)>
    Property Betrag As Integer
    
    <DispId(1610743833)>
    Property IsMwSt As Boolean
    
    <DispId(1610743835)>
    Property DatumLE As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743837)>
    Property Zusatz As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743839)>
    Property TypLeistungserbringer As <MarshalAs(UnmanagedType.BStr)> String
    
    ''' <summary>
    ''' As the Default property, Feld lets VB callers write obj("Name") in place of
    ''' obj.Feld("Name"). The name travels as a BSTR and the value returns as a VARIANT, so the
    ''' caller must convert it. Feld is read-write, so it spans 1610743841 and 1610743842.
    ''' </summary>
    <DispId(1610743841)>
    Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743843)>
    ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743844)>
    ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743845)>
    ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743846)>
    Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743847)>
    Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> ByVal sSessionId As String)
    
    <DispId(1610743848)>
    Sub CloseObject()
    
    ''' <summary>
    ''' sWhere and sSortedBy are VARIANTs rather than strings, so omitting them sends Nothing and
    ''' not an empty string. bNoReadFirst is likewise optional.
    ''' </summary>
    <DispId(1610743849)>
    Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal bNoReadFirst As Object = Nothing)
    
    <DispId(1610743850)>
    Sub CloseRecordSet()
    
    <DispId(1610743851)>
    Function ObjektLeseFelderAnzahl() As Integer
    
    <DispId(1610743852)>
    Function ObjektSchreibFelderAnzahl() As Integer
    
    ''' <summary>
    ''' RecordSet is one indexed read-write property. For that reason the next id skips one.
    ''' </summary>
    <DispId(1610743853)>
    Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> ByVal sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743855)>
    Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(1610743856)>
    ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object
    
    ''' <summary>
    ''' Feld is passed ByRef In and Out as a BSTR, so the call can change the caller's string
    ''' variable. By contrast, Felder in FelderLesen and RecordSetLesen goes ByVal.
    ''' </summary>
    <DispId(1610743857)>
    Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743858)>
    Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    
    <DispId(1610743859)>
    Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> ByVal Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' AbsolutePosition and PercentPosition are read-write and take two ids each, while BOF, Count,
    ''' EOF and the other state members below are read-only and take one. PercentPosition is the
    ''' only Single-typed member.
    ''' </summary>
    <DispId(1610743860)>
    Property AbsolutePosition As Integer
    
    <DispId(1610743862)>
    ReadOnly Property BOF As Boolean
    <DispId(1610743863)>
    ReadOnly Property Count As Integer
    <DispId(1610743864)>
    ReadOnly Property EOF As Boolean
    
    <DispId(1610743865)>
    ReadOnly Property LockEdits As Boolean
    <DispId(1610743866)>
    ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743867)>
    ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743868)>
    ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(1610743869)>
    Property PercentPosition As Single
    
    <DispId(1610743871)>
    ReadOnly Property Restartable As Boolean
    <DispId(1610743872)>
    ReadOnly Property RowCount As Integer
    ''' <summary>
    ''' Updatable is declared as Integer, not Boolean like LockEdits and Restartable, so callers
    ''' must treat it as a number.
    ''' </summary>
    <DispId(1610743873)>
    ReadOnly Property Updatable As Integer
    
    <DispId(1610743874)>
    Function NummerZiehen() As Integer
    
    <DispId(1610743875)>
    Sub Edit()
    
    ''' <summary>
    ''' AddNew accepts an optional nNummer as a VARIANT. Nummer has no setter, and
    ''' LeistungsKatalog302Schreiben has no number parameter.
    ''' </summary>
    <DispId(1610743876)>
    Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal nNummer As Object = Nothing)
    
    <DispId(1610743877)>
    Sub Update()
    
    <DispId(1610743878)>
    Sub Delete()
    
    ''' <summary>
    ''' Move takes its row offset as a plain Integer passed In by value. Each Move variant takes
    ''' KennungLesen as an optional VARIANT that becomes Nothing when omitted.
    ''' </summary>
    <DispId(1610743879)>
    Sub Move(<[In]> ByVal nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    <DispId(1610743880)>
    Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    <DispId(1610743881)>
    Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    <DispId(1610743882)>
    Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    <DispId(1610743883)>
    Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal KennungLesen As Object = Nothing)
    
    <DispId(1610743884)>
    Sub Requery(<[In]> ByVal nZeilen As Integer)
    ''' <summary>
    ''' StringRef and NoDestroy are read-write, so they use 1610743885 and 1610743887, and they
    ''' close the interface. Any new member must be added after them so the existing vtable slots
    ''' stay where they are.
    ''' </summary>
    <DispId(1610743885)>
    Property StringRef As <MarshalAs(UnmanagedType.BStr)> String
    
    <DispId(1610743887)>
    Property NoDestroy As Boolean
    
End Interface
