' Declares a COM interface, identified by the GUID below, through which .NET code drives a
' record-oriented component: reading and writing a record's fields, exporting and importing its
' state, and opening, navigating and editing a record set. The interface holds no implementation,
' so every call is forwarded to the COM object that supports it. Because of ComImport, members map
' to vtable slots in declaration order, so they must not be reordered, inserted or removed.
' Optional parameters typed Object are passed to the component as variants.
Imports System.Runtime.InteropServices

''' <summary>
''' This GUID must match the interface identifier the component answers to, or casting its object to
''' this interface fails with an InvalidCastException.
''' </summary>
<ComImport(), Guid("5bb675cd-16ae-52a9-93e2-bd665dfd78c3")>
Public Interface IReferenzFeldTyp

    ''' <summary>
    ''' Export returns and Import accepts plain Object values, so the shape of the exchanged data is
    ''' decided by the implementing component.
    ''' </summary>
    Function Export(Optional isStruktur As Object = Nothing) As Object
    Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing)

    ' ReferenzFeldOrb Typ ===============================================================================================================================================================================
    Function ObjektLeseFelder() As Object
    Function ObjektSchreibFelder() As Object
    Function ObjektIdentifikationsFelder() As Object
    ''' <summary>
    ''' Every parameter is optional and ByRef, so a caller passes only the variables it wants
    ''' filled, and the component writes values back into them.
    ''' </summary>
    Overloads Sub ReferenzFeldTypLesen(Optional ByRef nNummer As Object = Nothing, _
                                       Optional ByRef sKennung As Object = Nothing, _
                                       Optional ByRef lReferenzObjektTypNr As Object = Nothing, _
                                       Optional ByRef lSequenzNr As Object = Nothing, _
                                       Optional ByRef sFeldNameDB As Object = Nothing, _
                                       Optional ByRef sFeldNameAnzeige As Object = Nothing, _
                                       Optional ByRef lReferenzFeldNr As Object = Nothing, _
                                       Optional ByRef sFeldTyp As Object = Nothing, _
                                       Optional ByRef sFeldVerarbeitung As Object = Nothing, _
                                       Optional ByRef lFeldPosAb As Object = Nothing, _
                                       Optional ByRef lFeldLänge As Object = Nothing, _
                                       Optional ByRef lFeldFunktion As Object = Nothing)
    ''' <summary>
    ''' Same out-parameter pattern; the matching properties below are read-only, so these four
    ''' values cannot be written through this interface.
    ''' </summary>
    Overloads Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing, _
                                             Optional ByRef sBenutzerHinzugefügt As Object = Nothing, _
                                             Optional ByRef sZeitModifiziert As Object = Nothing, _
                                             Optional ByRef sBenutzerModifiziert As Object = Nothing)
    ''' <summary>
    ''' Write counterpart of ReferenzFeldTypLesen with the same parameter order minus nNummer, since
    ''' Nummer has no setter; parameters are ByVal, so nothing is passed back.
    ''' </summary>
    Overloads Sub ReferenzFeldTypSchreiben(Optional ByVal sKennung As Object = Nothing, _
                                           Optional ByVal lReferenzObjektTypNr As Object = Nothing, _
                                           Optional ByVal lSequenzNr As Object = Nothing, _
                                           Optional ByVal sFeldNameDB As Object = Nothing, _
                                           Optional ByVal sFeldNameAnzeige As Object = Nothing, _
                                           Optional ByVal lReferenzFeldNr As Object = Nothing, _
                                           Optional ByVal sFeldTyp As Object = Nothing, _
                                           Optional ByVal sFeldVerarbeitung As Object = Nothing, _
                                           Optional ByVal lFeldPosAb As Object = Nothing, _
                                           Optional ByVal lFeldLänge As Object = Nothing, _
                                           Optional ByVal lFeldFunktion As Object = Nothing)

    ''' <summary>
    ''' Besides the ByRef nNummer of ReferenzFeldTypLesen, AddNew's optional nNummer is the only
    ''' place a caller can hand a number to the component.
    ''' </summary>
    ReadOnly Property Nummer() As Integer
    ReadOnly Property ZeitHinzugefügt() As String
    ReadOnly Property BenutzerHinzugefügt() As String
    ReadOnly Property ZeitModifiziert() As String
    ReadOnly Property BenutzerModifiziert() As String
    Property Kennung() As String
    Property ReferenzObjektTypNr() As Integer
    Property SequenzNr() As Integer
    Property FeldNameDB() As String
    Property FeldNameAnzeige() As String
    Property ReferenzFeldNr() As Integer
    Property FeldTyp() As String
    Property FeldVerarbeitung() As String
    Property FeldPosAb() As Integer
    Property FeldLänge() As Integer
    Property FeldFunktion() As Integer
    ''' <summary>
    ''' Default indexed property keyed by field name, so obj("Name") reads or assigns a single field
    ''' as Object without a typed property.
    ''' </summary>
    Default Property Feld(ByVal sFeldName As String) As Object
    ReadOnly Property ObjektKennung() As Object
    ReadOnly Property ObjektEintrag() As String
    ReadOnly Property ObjektKriterien() As Object


    ' ReferenzFeldOrb Typ ===============================================================================================================================================================================
    Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object


    ' Objektbehandlung ==================================================================================================================================================================================
    Sub OpenObject(sSessionId As String)
    ''' <summary>
    ''' OpenObject needs a session id string; CloseObject takes no arguments.
    ''' </summary>
    Sub CloseObject()

    ' Recordsetbehandlung ==================================================================================================================================================================================
    Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)
    Sub CloseRecordSet()

    Function ObjektLeseFelderAnzahl() As Integer
    Function ObjektSchreibFelderAnzahl() As Integer

    ''' <summary>
    ''' Together with get_RecordSet this pair shares the sFelder selector; the second argument of
    ''' set_RecordSet is the value supplied for that selector.
    ''' </summary>
    Sub set_RecordSet(ByVal sFelder As Object, ByVal __MIDL__IReferenzFeldTyp0040 As Object)
    Function get_RecordSet(ByVal sFelder As Object) As Object
    Function Objekt(Optional sFelder As Object = Nothing) As Object
    ReadOnly Property Liste() As Object
    Function FeldLesen(ByRef Feld As String, Where As String) As Object
    Function FelderLesen(Felder As Object, Where As String) As Object
    Overloads Function RecordSetLesen(Felder As Object, Where As String) As Object


    ''' <summary>
    ''' AbsolutePosition and PercentPosition are the only writable positioning properties; BOF, EOF
    ''' and the counts are read-only.
    ''' </summary>
    Property AbsolutePosition() As Integer
    ReadOnly Property BOF() As Boolean
    ReadOnly Property Count() As Integer
    ReadOnly Property EOF() As Boolean
    ReadOnly Property LockEdits() As Boolean
    ReadOnly Property NameEnvironment() As String
    ReadOnly Property NameConnection() As String
    ReadOnly Property NameRecordSet() As String
    Property PercentPosition() As Single
    ReadOnly Property Restartable() As Boolean
    ReadOnly Property RowCount() As Integer
    ReadOnly Property Updatable() As Integer

    Function NummerZiehen() As Integer
    Sub Edit()

    Sub AddNew(Optional ByVal nNummer As Object = Nothing)

    Sub Update()

    Sub Delete()

    ''' <summary>
    ''' Move needs a required Integer row count, while the other Move methods take only the optional
    ''' KennungLesen variant.
    ''' </summary>
    Sub Move(ByVal nZeilen As Integer, Optional KennungLesen As Object = Nothing)

    Sub MoveFirst(Optional KennungLesen As Object = Nothing)

    Sub MoveLast(Optional KennungLesen As Object = Nothing)

    Sub MoveNext(Optional KennungLesen As Object = Nothing)

    Sub MovePrevious(Optional KennungLesen As Object = Nothing)

    ''' <summary>
    ''' Unlike OpenRecordSet, Requery takes a required Integer and no filter or sort arguments.
    ''' </summary>
    Sub Requery(ByVal nZeilen As Integer)

    ''' <summary>
    ''' StringRef and NoDestroy are read-write, unlike most status properties above.
    ''' </summary>
    Property StringRef() As String
    Property NoDestroy() As Boolean
End Interface
