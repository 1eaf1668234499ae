' Declares a COM interface through which .NET code drives a COM object holding one record (number,
' IK, address, phone, contact fields and messages) and a record set of such records. Every member
' has a fixed DispId, and almost every Object argument and result is marshalled as a VARIANT, so
' callers may pass any value or leave optional ones out. Record fields can be reached three ways:
' the named properties, the positional Lesen and Schreiben calls with one argument per field, and
' the name-indexed default property Feld. Nummer and the four modification fields have no setter
' here, so this interface can only read them.
Imports System.Runtime.InteropServices

''' <summary>
''' ComImport with TypeIdentifier makes the runtime treat any declaration with this Guid as the same
''' interface, and casting the COM object to it asks for this Guid, so changing the Guid makes such
''' casts fail.
''' </summary>
<ComImport(),Guid("4EBE91E7-03C2-54C5-ACAA-7F0D89DCDCFE"),TypeIdentifier>
Public Interface IKrankenhausGruppe302

	''' <summary>
	''' Leaving isStruktur out passes Nothing, which the marshaller sends as an empty VARIANT rather
	''' than as a missing-argument marker.
	''' </summary>
	<DispId(1610743808)>
	Function [Export](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [isStruktur] As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object


	''' <summary>
	''' vVorgabe must always be given; vDummy may be left out and then arrives as an empty VARIANT.
	''' </summary>
	<DispId(1610743809)>
	Sub [Import](<[In], MarshalAs(UnmanagedType.Struct)> ByVal [vVorgabe] As Object, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [vDummy] As Object = Nothing)


	<DispId(1610743810)>
	Function [ObjektLeseFelder]() As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743811)>
	Function [ObjektSchreibFelder]() As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743812)>
	Function [ObjektIdentifikationsFelder]() As <MarshalAs(UnmanagedType.Struct)> Object


	''' <summary>
	''' All fourteen parameters are ByRef with In and Out, so whatever the COM object writes into
	''' them is copied back into the caller's variables. A caller passes variables only for the
	''' fields it wants and may omit the rest.
	''' </summary>
	<DispId(1610743813)>
	Sub [KrankenhausGruppe302Lesen](<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [nNummer] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sIK] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sName] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sStraße] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sPLZ] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sOrt] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sTelefon] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sHinweis] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sAnsprechpartner] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sAnsprechpartnerDirektruf] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sAnsprechpartnerTelefon] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sAnsprechpartnerFax] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sAnsprechpartnerVertreter] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [vNachrichten] As Object = Nothing)


	''' <summary>
	''' The four ByRef outputs share their names with the read-only properties ZeitHinzugefügt,
	''' BenutzerHinzugefügt, ZeitModifiziert and BenutzerModifiziert and come back to the caller the
	''' same way as in KrankenhausGruppe302Lesen.
	''' </summary>
	<DispId(1610743814)>
	Sub [ModifikationsNachweisLesen](<[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sZeitHinzugefügt] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sBenutzerHinzugefügt] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sZeitModifiziert] As Object = Nothing, <[In], Out, MarshalAs(UnmanagedType.Struct)> Optional ByRef [sBenutzerModifiziert] As Object = Nothing)


	''' <summary>
	''' Takes thirteen ByVal values, the fields of KrankenhausGruppe302Lesen without the leading
	''' nNummer, so a given position means a different field in the two calls. For example, the
	''' first positional argument is nNummer in Lesen but sIK here. Nothing is copied back to the
	''' caller.
	''' </summary>
	<DispId(1610743815)>
	Sub [KrankenhausGruppe302Schreiben](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sIK] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sName] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sStraße] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sPLZ] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sOrt] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sTelefon] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sHinweis] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sAnsprechpartner] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sAnsprechpartnerDirektruf] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sAnsprechpartnerTelefon] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sAnsprechpartnerFax] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sAnsprechpartnerVertreter] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [vNachrichten] As Object = Nothing)


	''' <summary>
	''' Read-only properties advance the DispId by one, as from Nummer to ZeitHinzugefügt. These
	''' numbers must match the COM object's own, so they cannot be renumbered.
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
	''' Read-write properties take two DispIds each. IK uses 1610743821, and Name follows at
	''' 1610743823.
	''' </summary>
	<DispId(1610743821)>
	Property IK As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743823)>
	Property Name As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743825)>
	Property Straße As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743827)>
	Property PLZ As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743829)>
	Property Ort As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743831)>
	Property Telefon As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743833)>
	Property Hinweis As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743835)>
	Property AnsprechPartner As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743837)>
	Property AnsprechpartnerDirektruf As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743839)>
	Property AnsprechpartnerTelefon As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743841)>
	Property AnsprechpartnerFax As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743843)>
	Property AnsprechpartnerVertreter As <MarshalAs(UnmanagedType.BStr)> String

	''' <summary>
	''' Unlike the string fields, Nachrichten is a VARIANT, so it can carry whatever value type the
	''' COM object sets or returns.
	''' </summary>
	<DispId(1610743845)>
	Property Nachrichten As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Default lets VB code write obj("Name") for obj.Feld("Name"). The field name travels as a
	''' BSTR, and the value, read or written, travels as a VARIANT.
	''' </summary>
	<DispId(1610743847)>
	Default Property Feld(<[In], MarshalAs(UnmanagedType.BStr)> ByVal [sFeldName] As String) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743849)>
	ReadOnly Property ObjektKennung As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743850)>
	ReadOnly Property ObjektEintrag As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743851)>
	ReadOnly Property ObjektKriterien As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' sFelder is optional, so the call can be made with no argument and the COM object then
	''' receives an empty VARIANT.
	''' </summary>
	<DispId(1610743852)>
	Function [RecordSetAusgabe](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sFelder] As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743853)>
	Sub [OpenObject](<[In], MarshalAs(UnmanagedType.BStr)> ByVal [sSessionId] As String)


	<DispId(1610743854)>
	Sub [CloseObject]()


	''' <summary>
	''' All three arguments are optional VARIANTs, so bNoReadFirst may be omitted or given as any
	''' type; the interface itself does not restrict it to a Boolean.
	''' </summary>
	<DispId(1610743855)>
	Sub [OpenRecordSet](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sWhere] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sSortedBy] As Object = Nothing, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [bNoReadFirst] As Object = Nothing)


	<DispId(1610743856)>
	Sub [CloseRecordSet]()


	<DispId(1610743857)>
	Function [ObjektLeseFelderAnzahl]() As Integer


	<DispId(1610743858)>
	Function [ObjektSchreibFelderAnzahl]() As Integer


	''' <summary>
	''' This is an indexed read-write property, so VB code reads obj.RecordSet(felder) and assigns
	''' obj.RecordSet(felder) = wert, with the same sFelder VARIANT as index both times.
	''' </summary>
	<DispId(1610743859)>
	Property [RecordSet](<[In], MarshalAs(UnmanagedType.Struct)> ByVal [sFelder] As Object) As <MarshalAs(UnmanagedType.Struct)> Object

	<DispId(1610743861)>
	Function [Objekt](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [sFelder] As Object = Nothing) As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743862)>
	ReadOnly Property Liste As <MarshalAs(UnmanagedType.Struct)> Object

	''' <summary>
	''' Feld is ByRef In and Out as a BSTR, so the caller's string variable may hold a different
	''' value after the call. Where is passed one way only.
	''' </summary>
	<DispId(1610743863)>
	Function [FeldLesen](<[In], Out, MarshalAs(UnmanagedType.BStr)> ByRef [Feld] As String, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [Where] As String) As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743864)>
	Function [FelderLesen](<[In], MarshalAs(UnmanagedType.Struct)> ByVal [Felder] As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [Where] As String) As <MarshalAs(UnmanagedType.Struct)> Object


	<DispId(1610743865)>
	Function [RecordSetLesen](<[In], MarshalAs(UnmanagedType.Struct)> ByVal [Felder] As Object, <[In], MarshalAs(UnmanagedType.BStr)> ByVal [Where] As String) As <MarshalAs(UnmanagedType.Struct)> Object


	''' <summary>
	''' AbsolutePosition can be set as well as read, and so can PercentPosition below, which uses a
	''' Single instead of an Integer.
	''' </summary>
	<DispId(1610743866)>
	Property AbsolutePosition As Integer

	<DispId(1610743868)>
	ReadOnly Property BOF As Boolean

	<DispId(1610743869)>
	ReadOnly Property Count As Integer

	<DispId(1610743870)>
	ReadOnly Property EOF As Boolean

	<DispId(1610743871)>
	ReadOnly Property LockEdits As Boolean

	<DispId(1610743872)>
	ReadOnly Property NameEnvironment As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743873)>
	ReadOnly Property NameConnection As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743874)>
	ReadOnly Property NameRecordSet As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743875)>
	Property PercentPosition As Single

	<DispId(1610743877)>
	ReadOnly Property Restartable As Boolean

	<DispId(1610743878)>
	ReadOnly Property RowCount As Integer

	<DispId(1610743879)>
	ReadOnly Property Updatable As Integer

	<DispId(1610743880)>
	Function [NummerZiehen]() As Integer


	<DispId(1610743881)>
	Sub [Edit]()


	<DispId(1610743882)>
	Sub [AddNew](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [nNummer] As Object = Nothing)


	<DispId(1610743883)>
	Sub [Update]()


	<DispId(1610743884)>
	Sub [Delete]()


	''' <summary>
	''' nZeilen is a plain Integer rather than a VARIANT and is always required. KennungLesen is the
	''' same optional VARIANT that MoveFirst, MoveLast, MoveNext and MovePrevious take.
	''' </summary>
	<DispId(1610743885)>
	Sub [Move](<[In]> ByVal [nZeilen] As Integer, <[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [KennungLesen] As Object = Nothing)


	<DispId(1610743886)>
	Sub [MoveFirst](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [KennungLesen] As Object = Nothing)


	<DispId(1610743887)>
	Sub [MoveLast](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [KennungLesen] As Object = Nothing)


	<DispId(1610743888)>
	Sub [MoveNext](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [KennungLesen] As Object = Nothing)


	<DispId(1610743889)>
	Sub [MovePrevious](<[In], MarshalAs(UnmanagedType.Struct)> Optional ByVal [KennungLesen] As Object = Nothing)


	''' <summary>
	''' Unlike Move, Requery has no KennungLesen argument, only the required Integer nZeilen.
	''' </summary>
	<DispId(1610743890)>
	Sub [Requery](<[In]> ByVal [nZeilen] As Integer)


	''' <summary>
	''' StringRef and NoDestroy are the last read-write members and again take two DispIds each,
	''' 1610743893 following 1610743891.
	''' </summary>
	<DispId(1610743891)>
	Property StringRef As <MarshalAs(UnmanagedType.BStr)> String

	<DispId(1610743893)>
	Property NoDestroy As Boolean

End Interface
