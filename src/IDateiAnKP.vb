Imports System.Runtime.InteropServices

''' <summary>
''' The GUID must equal the interface ID the component registers. With any other value, casting the
''' component object to this interface fails at run time.
''' </summary>
<Guid("C21B5FB5-12F4-558B-9DCC-7936CAA0BE1D")>
<ComImport> _
Public Interface IDateiAnKP

    ''' <summary>
    ''' With no InterfaceType attribute the interface is dual, so calls go through the vtable in
    ''' declaration order. Members must not be reordered, inserted or removed. Object parameters
    ''' marked Struct travel as VARIANTs.
    ''' </summary>
    <DispId(&H60020000)> Function Export(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> isStruktur As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' vVorgabe has no Optional marker, so callers must always supply it, even as Nothing.
    ''' </summary>
    <DispId(&H60020001)> Sub Import(<[In], MarshalAs(UnmanagedType.Struct)> vVorgabe As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> vDummy As Object)
    <DispId(&H60020002)> Function ObjektLeseFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020003)> Function ObjektSchreibFelder() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Every argument is ByRef in/out so the component can write field values back into the
    ''' caller's variables. The 25 positions must match the component's order exactly, because a
    ''' swap would silently fill the wrong variables.
    ''' </summary>
    <DispId(&H60020004)> Sub DateiAnKommunikationsPartnerLesen(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Typ As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef DateiNummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef IKDAV As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef NameDV As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef NameAuftragDV As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef StatusVerarbeitung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Bereitstellung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef EigentümerIK As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef AbsenderIK As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef EmpfängerIK As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef PhysikalischerEmpfängerIK As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ÜbertragungBeginn As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ÜbertragungEnde As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef DateiGrößeNutzdaten As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef DateiGrößeSendedaten As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef VerfahrensKennung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Transfernummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef SecurityTyp As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Kompression As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Verschlüsselung As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef ElektronischeUnterschrift As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef FehlerNummer As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef FehlerText As Object, <[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef AnzahlVersuche As Object)
    ''' <summary>
    ''' Only Nummer is ByRef here, so it is the one value the component can hand back. All other
    ''' fields are input only.
    ''' </summary>
    <DispId(&H60020005)> Sub DateiAnKommunikationsPartnerSchreiben(<[In], Out, [Optional], MarshalAs(UnmanagedType.Struct)> ByRef Nummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> Typ As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> DateiNummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> IKDAV As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> NameDV As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> NameAuftragDV As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> StatusVerarbeitung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> Bereitstellung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> EigentümerIK As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> AbsenderIK As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> EmpfängerIK As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> PhysikalischerEmpfängerIK As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ÜbertragungBeginn As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ÜbertragungEnde As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> DateiGrößeNutzdaten As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> DateiGrößeSendedaten As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> VerfahrensKennung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> Transfernummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> SecurityTyp As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> Kompression As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> Verschlüsselung As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> ElektronischeUnterschrift As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> FehlerNummer As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> FehlerText As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> AnzahlVersuche As Object)
    <DispId(&H60020006)> ReadOnly Property Nummer() As Integer
    ''' <summary>
    ''' Marked Default, so a record can be indexed directly by field name, as rec("Name").
    ''' </summary>
    <DispId(&H60020007)> Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> sFeldName As String) As <MarshalAs(UnmanagedType.Struct)> Object

    ''' <summary>
    ''' DispIds are fixed by the component. Gaps such as the one before this member must stay, and
    ''' existing ids must not be renumbered to close them.
    ''' </summary>
    <DispId(&H60020009)> ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H6002000A)> ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(&H6002000B)> ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H6002000C)> Function RecordSetAusgabe(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object

    <DispId(&H6002000D)> Sub OpenObject(<[In], MarshalAs(UnmanagedType.BStr)> sSessionId As String)
    <DispId(&H6002000E)> Sub CloseObject()
    <DispId(&H6002000F)> Sub OpenRecordSet(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sWhere As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> sSortedBy As Object, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> bNoReadFirst As Object)
    <DispId(&H60020010)> Sub CloseRecordSet()
    <DispId(&H60020011)> Function ObjektLeseFelderAnzahl() As Integer
    <DispId(&H60020012)> Function ObjektSchreibFelderAnzahl() As Integer
    <DispId(&H60020013)> Property RecordSet(<[In], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020015)> Function Objekt(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> sFelder As Object) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020016)> ReadOnly Property Liste() As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' Feld is passed ByRef as a BSTR, so the caller's string may hold a different value after the
    ''' call.
    ''' </summary>
    <DispId(&H60020017)> Function FeldLesen(<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef Feld As String, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020018)> Function FelderLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    <DispId(&H60020019)> Function RecordSetLesen(<[In], MarshalAs(UnmanagedType.Struct)> Felder As Object, <[In], MarshalAs(UnmanagedType.BStr)> Where As String) As <MarshalAs(UnmanagedType.Struct)> Object
    ''' <summary>
    ''' A read-write property uses one DispId for both get and set.
    ''' </summary>
    <DispId(&H6002001A)> Property AbsolutePosition() As Integer
    ''' <summary>
    ''' On a COM interface, Boolean marshals as VARIANT_BOOL by default, which matches what the
    ''' component returns.
    ''' </summary>
    <DispId(&H6002001C)> ReadOnly Property EOF() As Boolean
    <DispId(&H6002001D)> ReadOnly Property RowCount() As Integer
    <DispId(&H6002001E)> Function NummerZiehen() As Integer
    <DispId(&H6002001F)> Sub Edit()
    <DispId(&H60020020)> Sub AddNew(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> Nummer As Object)
    <DispId(&H60020021)> Sub Update()
    <DispId(&H60020022)> Sub Delete(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> Nummer As Object)
    ''' <summary>
    ''' nZeilen is a 32-bit Integer and is passed by value. The optional KennungLesen is omitted in
    ''' the same way as on the other Move methods.
    ''' </summary>
    <DispId(&H60020023)> Sub Move(<[In]> nZeilen As Integer, <[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(&H60020024)> Sub MoveFirst(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(&H60020025)> Sub MoveLast(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(&H60020026)> Sub MoveNext(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(&H60020027)> Sub MovePrevious(<[In], [Optional], MarshalAs(UnmanagedType.Struct)> KennungLesen As Object)
    <DispId(&H60020028)> Sub Requery(<[In]> nZeilen As Integer)
    <DispId(&H60020029)> Property StringRef() As <MarshalAs(UnmanagedType.BStr)> String
    <DispId(&H6002002B)> Property NoDestroy() As Boolean

End Interface
