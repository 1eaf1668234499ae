' Declares an existing COM component's interface to managed code, so that calls through it go to
' the component and no managed implementation exists. Every Object parameter or result crosses as
' a VARIANT and every String as a BSTR. The members offer record-set-style access: open with a
' session id, open a record set with optional filter and sort, move a cursor, read fields singly
' or in bulk, and add, edit, update or delete rows. Nothing in these declarations enforces an
' order of calls; any such rules belong to the component.
Imports System.Runtime.InteropServices

''' <summary>
''' The Guid is the interface id used when the runtime queries the COM object, so changing it makes
''' casts to this interface fail with an InvalidCastException. ComImport tells the runtime the type
''' is implemented natively.
''' </summary>
<Guid("C21B5FB5-12F4-558B-9DCC-7936CAA0BE1D")>
<ComImport> _
Public Interface IDateiAnKP

    ''' <summary>
    ''' Leaving isStruktur out passes Nothing, which reaches the component as an empty VARIANT. The
    ''' result can hold any automation type, so callers must check what comes back before they
    ''' convert it.
    ''' </summary>
    <DispId(&H60020000)> Function Export(<[In], MarshalAs(UnmanagedType.Struct)> Optional isStruktur As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020001)> Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional vDummy As Object = Nothing)
    <DispId(&H60020002)> Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020003)> Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' All 25 parameters are ByRef in/out VARIANTs, so the component can write a value back into
    ''' each one. To receive a value, pass a variable rather than a literal. Arguments bind by
    ''' position, so their order must match the component's exactly.
    ''' </summary>
    <DispId(&H60020004)> Sub DateiAnKommunikationsPartnerLesen(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Typ As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiNummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef IKDAV As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef NameDV As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef NameAuftragDV As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef StatusVerarbeitung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Bereitstellung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EigentümerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AbsenderIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef EmpfängerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef PhysikalischerEmpfängerIK As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜbertragungBeginn As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ÜbertragungEnde As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiGrößeNutzdaten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef DateiGrößeSendedaten As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef VerfahrensKennung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Transfernummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef SecurityTyp As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Kompression As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Verschlüsselung As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef ElektronischeUnterschrift As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerNummer As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef FehlerText As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef AnzahlVersuche As Object = Nothing)
    ''' <summary>
    ''' Takes the same 25 values in the same order as the reading method, but only Nummer is ByRef
    ''' in/out. It is therefore the only argument the component can hand back; the rest are passed
    ''' in only.
    ''' </summary>
    <DispId(&H60020005)> Sub DateiAnKommunikationsPartnerSchreiben(<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef Nummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional Typ As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional DateiNummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional IKDAV As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional NameDV As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional NameAuftragDV As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional StatusVerarbeitung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional Bereitstellung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional EigentümerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional AbsenderIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional EmpfängerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional PhysikalischerEmpfängerIK As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ÜbertragungBeginn As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ÜbertragungEnde As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional DateiGrößeNutzdaten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional DateiGrößeSendedaten As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional VerfahrensKennung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional Transfernummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional SecurityTyp As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional Kompression As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional Verschlüsselung As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ElektronischeUnterschrift As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional FehlerNummer As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional FehlerText As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional AnzahlVersuche As Object = Nothing)
    <DispId(&H60020006)> ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' As the Default member, obj("Name") in Visual Basic calls this property. Get and set share
    ''' this DispId, and the index is passed as a BSTR field name.
    ''' </summary>
    <DispId(&H60020007)> Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' Late-bound callers dispatch by these DispIds, so they must stay as declared. The value
    ''' &amp;H60020008 is skipped after the read-write Feld, just as &amp;H60020014, &amp;H6002001B
    ''' and &amp;H6002002A follow the other read-write properties.
    ''' </summary>
    <DispId(&H60020009)> ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H6002000A)> ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(&H6002000B)> ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H6002000C)> Function RecordSetAusgabe(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' The session id is required and is passed by value as a BSTR.
    ''' </summary>
    <DispId(&H6002000D)> Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)
    <DispId(&H6002000E)> Sub CloseObject()
    ''' <summary>
    ''' Any of the three optional arguments that is omitted arrives as an empty VARIANT.
    ''' </summary>
    <DispId(&H6002000F)> Sub OpenRecordSet(<[In], MarshalAs(UnmanagedType.Struct)> Optional sWhere As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional sSortedBy As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional bNoReadFirst As Object = Nothing)
    <DispId(&H60020010)> Sub CloseRecordSet()
    <DispId(&H60020011)> Function ObjektLeseFelderAnzahl() As Integer
    <DispId(&H60020012)> Function ObjektSchreibFelderAnzahl() As Integer
    ''' <summary>
    ''' A read-write property indexed by a VARIANT, written in Visual Basic as obj.RecordSet(x) =
    ''' value.
    ''' </summary>
    <DispId(&H60020013)> Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020015)> Function Objekt(<[In], MarshalAs(UnmanagedType.Struct)> Optional sFelder As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020016)> ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Feld is an in/out BSTR, so the component may replace the caller's string while also
    ''' returning a VARIANT.
    ''' </summary>
    <DispId(&H60020017)> Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020018)> Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020019)> Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' A read-write Integer, which is a 32-bit value on both sides.
    ''' </summary>
    <DispId(&H6002001A)> Property AbsolutePosition() As Integer
    ''' <summary>
    ''' In COM interop, Boolean marshals by default as a VARIANT_BOOL.
    ''' </summary>
    <DispId(&H6002001C)> ReadOnly Property EOF() As Boolean
    <DispId(&H6002001D)> ReadOnly Property RowCount() As Integer
    <DispId(&H6002001E)> Function NummerZiehen() As Integer
    <DispId(&H6002001F)> Sub Edit()
    <DispId(&H60020020)> Sub AddNew(<[In], MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
    <DispId(&H60020021)> Sub Update()
    <DispId(&H60020022)> Sub Delete(<[In], MarshalAs(UnmanagedType.Struct)> Optional Nummer As Object = Nothing)
    ''' <summary>
    ''' nZeilen is passed by value and is required. It is the only non-optional argument among the
    ''' cursor moves, alongside the optional KennungLesen.
    ''' </summary>
    <DispId(&H60020023)> Sub Move(<[In]> nZeilen As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(&H60020024)> Sub MoveFirst(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(&H60020025)> Sub MoveLast(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(&H60020026)> Sub MoveNext(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    <DispId(&H60020027)> Sub MovePrevious(<[In], MarshalAs(UnmanagedType.Struct)> Optional KennungLesen As Object = Nothing)
    ''' <summary>
    ''' nZeilen is passed by value as a 32-bit Integer.
    ''' </summary>
    <DispId(&H60020028)> Sub Requery(<[In]> nZeilen As Integer)
    <DispId(&H60020029)> Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    ''' <summary>
    ''' Like the other read-write properties, the get and set accessors share this one DispId.
    ''' </summary>
    <DispId(&H6002002B)> Property NoDestroy() As Boolean

End Interface
