Imports IDB
Imports vbnet
Imports System.Runtime.InteropServices

''' <summary>
''' Guid and ProgId are what registered COM clients bind to, so changing either breaks existing
''' registrations. ClassInterfaceType.None generates no class interface. COM callers therefore see
''' only IKrankenkasse, and a public member missing from it is not reachable over COM.
''' </summary>
<ComVisible(True), Guid("D659D878-ED88-5473-A808-F0B0237FFE2D"), ProgId("PriteRia.Krankenkasse"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IKrankenkasse))>
Public NotInheritable Class Krankenkasse: Inherits IXRORIOObject
Implements IKrankenkasse

   ''' <summary>
   ''' Repository id in the IDL:name:major.minor form, returned by getId; it names the remote type
   ''' rather than the .NET class.
   ''' </summary>
   Const sTypeId As String = "IDL:IXRORIO/Krankenkasse:1.0"
   ''' <summary>
   ''' The .NET-side class name, returned only through the ClassName override below. Keeping it
   ''' apart from sTypeId lets ClassName and getId give different strings for the same object.
   ''' </summary>
   Const _sClassName As String = "Krankenkasse"

   ''' <summary>
   ''' Supplies the fixed text "Krankenkasse" to IXRORIOObject, which declares ClassName for
   ''' override. Because the value is a Const, every instance returns the same text, and renaming
   ''' the .NET class leaves it unchanged.
   ''' </summary>
   Protected Overrides ReadOnly Property ClassName() As String
      Get
         ' No remote call happens here, unlike most members of this class, so reading ClassName
         ' needs no CheckRef and cannot raise a COMException.
         Return _sClassName
      End Get
   End Property

   ''' <summary>
   ''' Returns the repository id, not ClassName.
   ''' </summary>
   Public Overrides Function getId() As String
      ' A constant, so getId never contacts the server and gives the same string on every
      ' instance; it does not call CheckRef.
      Return sTypeId
   End Function

   ''' <summary>
   ''' .NET-only view of one fund record. Field order follows the KrankenkasseLesen parameters,
   ''' which RecordLesen fills by index. Zertifikat, Bindungen and Adressen are filled by
   ''' RecordLesen but never sent by RecordSchreiben.
   ''' </summary>
   <Serializable(), ComVisible(False)> Public Structure Record
      ''' <summary>
      ''' Slot 0 in RecordLesen and position 0 in KrankenkasseSchreiben. RecordSchreiben boxes it
      ''' into the only ByRef slot and returns whatever comes back, without writing it into this
      ''' field.
      ''' </summary>
      Public Nummer As Int32
      ''' <summary>
      ''' Slot 1 in both directions. On read it goes through Convert.ToString, so Nothing becomes an
      ''' empty string and a number sent by the server becomes its digit text, for example 12345
      ''' becomes "12345".
      ''' </summary>
      Public IK As String
      ''' <summary>
      ''' Name through AnsprechpartnerVertreter are the eleven string slots 2 to 12. They have the
      ''' same index for reading and writing, so reordering them means changing both argument lists
      ''' and both name arrays together.
      ''' </summary>
      Public Name As String
      Public Straße As String
      ''' <summary>
      ''' Held as String, so leading zeros kept by the server survive. A numeric 1234 from the
      ''' server would arrive as "1234", not "01234", because Convert.ToString adds no padding.
      ''' </summary>
      Public PLZ As String
      Public Ort As String
      Public Telefon As String
      Public Hinweis As String
      Public AnsprechPartner As String
      Public AnsprechpartnerDirektruf As String
      Public AnsprechpartnerTelefon As String
      Public AnsprechpartnerFax As String
      Public AnsprechpartnerVertreter As String
      ''' <summary>
      ''' First of the sixteen group fields, slots 13 to 28, each read with Convert.ToInt32.
      ''' KrankenkasseSchreiben uses the same indices and sends each one as a boxed Int32 by value.
      ''' </summary>
      Public Krankenkassengruppe As Int32
      Public KrankenkassengruppeL4L5 As Int32
      Public Krankenkassengruppe302 As Int32
      Public KrankenkassengruppePKV As Int32
      Public Krankenkassengruppe3014 As Int32
      Public Krankenkassengruppe105 As Int32
      Public Krankenkassengruppe300 As Int32
      Public Krankenkassengruppe21 As Int32
      Public KrankenkassengruppeDALE As Int32
      Public KrankenkassengruppeQS As Int32
      Public KrankenkassengruppeLDT As Int32
      Public Krankenkassengruppe295 As Int32
      Public KrankenkassengruppeEDIKUR As Int32
      Public Krankenkassengruppe3014XML As Int32
      Public KrankenkassengruppeASV As Int32
      ''' <summary>
      ''' Last group slot, 28. KartenIK (29) and NachrichtenFilter (30) still share their index
      ''' between reading and writing. The first index where the two lists disagree is 31:
      ''' Zertifikat is read there, but Verschlüsselung is written there.
      ''' </summary>
      Public KrankenkassengruppeDICM As Int32
      ''' <summary>
      ''' These Object fields are copied as returned, without conversion, so their shape is whatever
      ''' the server sends.
      ''' </summary>
      Public KartenIK As Object
      ''' <summary>
      ''' Slot 30 in both lists, copied as an Object in both directions.
      ''' </summary>
      Public NachrichtenFilter As Object
      ''' <summary>
      ''' Slot 31 and read only. RecordSchreiben does not pass it, so a change made to this field in
      ''' a Record is dropped when the Record is written.
      ''' </summary>
      Public Zertifikat As Object
      ''' <summary>
      ''' Slot 32 and read only, like Zertifikat; a changed value is never sent.
      ''' </summary>
      Public Bindungen As Object
      ''' <summary>
      ''' Slot 33 when read but position 31 when written: two places earlier, because Zertifikat and
      ''' Bindungen are skipped. Every later field keeps the same offset of two.
      ''' </summary>
      Public Verschlüsselung As Object
      ''' <summary>
      ''' Slot 34 on read, position 32 on write. Reading turns Nothing into an empty string, but a
      ''' Record that was never read still holds Nothing and sends Nothing.
      ''' </summary>
      Public Typ As String
      ''' <summary>
      ''' Convert.ToInt32 of slot 35, written at position 33. A freshly declared Record holds 0 here
      ''' and sends 0, exactly as an explicit 0 would.
      ''' </summary>
      Public InternerVerteiler As Int32
      Public KostenträgerArt As String
      Public KostenträgerTyp As String
      Public Bundesland As String
      ''' <summary>
      ''' Slot 39 on read, position 37 on write. It is copied as Object with no conversion either
      ''' way.
      ''' </summary>
      Public KostenträgerVerknüpfung As Object
      ''' <summary>
      ''' Declared Int32, so RecordLesen converts slot 40 with Convert.ToInt32, and a non-numeric
      ''' string there throws FormatException. It is written at position 38.
      ''' </summary>
      Public HinweisText As Int32
      ''' <summary>
      ''' NAM1 to NAM4 are slots 41 to 44 on read and positions 39 to 42 on write, all read with
      ''' Convert.ToString.
      ''' </summary>
      Public NAM1 As String
      Public NAM2 As String
      Public NAM3 As String
      Public NAM4 As String
      ''' <summary>
      ''' Slot 45, the last read slot, and never sent by RecordSchreiben. The only other member that
      ''' takes addresses is AdressenPapierSchreiben, through its vAdressen argument.
      ''' </summary>
      Public Adressen As Object
   End Structure

   ''' <summary>
   ''' Forwards isStruktur untouched and returns the helper's result as Object without conversion.
   ''' When the argument is omitted, Nothing is sent under the name "isStruktur".
   ''' </summary>
   Public Function Export(Optional ByVal isStruktur As Object = Nothing) _
          As Object
      ' Static, so the array is built on the first call per instance and then reused. The names
      ' must stay in step, position for position, with the values passed after afArgumentNames in
      ' the helper call.
      Static afArgumentNames() As String = {"isStruktur"}

      Try
         ' CheckRef() is evaluated inside the Try, so a PCSVBException it raises is translated the
         ' same way as one from the remote call. The string is the server-side operation name and
         ' must match it exactly; it is not taken from the .NET member name.
         Return ClntOrbHelper.fnv_vv(Me.CheckRef(), _
               "Export", _
               afArgumentNames, _
               isStruktur)
      Catch poExc As PCSVBException
         ' Maps the server error into the COM error range. &H800A0000 sets the failure bit and
         ' facility 10, and poExc.number fills the low word. For example, number 91 surfaces as
         ' HRESULT &H800A005B, and VB6 clients read Err.Number 91 with the server's description.
         ' The number is expected to fit in 0 to &HFFFF; a larger value carries into the facility
         ' bits. Only PCSVBException is translated here; any other exception leaves the method
         ' unchanged.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Both arguments go by value. vVorgabe is required and vDummy defaults to Nothing, so nothing
   ''' the server does is written back into the caller's variables.
   ''' </summary>
   Public Sub Import(ByVal vVorgabe As Object, _
          Optional ByVal vDummy As Object = Nothing)
      ' Two names for the two values that follow afArgumentNames in the call; the order vVorgabe,
      ' then vDummy, has to match it.
      Static afArgumentNames() As String = {"vVorgabe", "vDummy"}

      Try
         ' The server operation is "_Import", with a leading underscore, unlike the .NET name.
         call ClntOrbHelper.prc_vvvv(Me.CheckRef(), _
                "_Import", _
                afArgumentNames, _
                vVorgabe, _
                vDummy)
      Catch poExc As PCSVBException
         ' Same translation as in Export: the server's description becomes the COMException
         ' message and the summed code becomes its HResult.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Returns the result of the server operation "ObjektLeseFelder" as Object, unconverted.
   ''' ObjektSchreibFelder and ObjektIdentifikationsFelder have the identical shape and differ only
   ''' in the operation string.
   ''' </summary>
   Public Function ObjektLeseFelder() As Object
      ' Calls without arguments still pass an empty name list.
      Static afArgumentNames() As String = {}

      Try
         ' Only the checked reference, the operation name and the empty list are passed; no
         ' argument values follow.
         Return ClntOrbHelper.fnv_(Me.CheckRef(), _
               "ObjektLeseFelder", _
               afArgumentNames)
      Catch poExc As PCSVBException
         ' Any exception type other than PCSVBException, including one from CheckRef, passes
         ' through this Catch untouched.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Same pattern as ObjektLeseFelder. The operation string is sent exactly as written, so it has
   ''' to match the server-side name character for character.
   ''' </summary>
   Public Function ObjektSchreibFelder() As Object
      Static afArgumentNames() As String = {}

      Try
         Return ClntOrbHelper.fnv_(Me.CheckRef(), _
               "ObjektSchreibFelder", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Third member of the ObjektLeseFelder family, with no arguments and an untyped Object result.
   ''' </summary>
   Public Function ObjektIdentifikationsFelder() As Object
      Static afArgumentNames() As String = {}

      Try
         Return ClntOrbHelper.fnv_(Me.CheckRef(), _
               "ObjektIdentifikationsFelder", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Reads the current record into whichever ByRef arguments the caller passes. An omitted
   ''' argument is a local Nothing whose result is dropped. All 46 slots are forwarded on every
   ''' call, so leaving arguments out does not shorten the call.
   ''' </summary>
   Public Sub KrankenkasseLesen( _
               Optional ByRef Nummer As Object = Nothing, _
                        Optional ByRef IK As Object = Nothing, _
                        Optional ByRef Name As Object = Nothing, _
                        Optional ByRef Straße As Object = Nothing, _
                        Optional ByRef PLZ As Object = Nothing, _
                        Optional ByRef Ort As Object = Nothing, _
                        Optional ByRef Telefon As Object = Nothing, _
                        Optional ByRef Hinweis As Object = Nothing, _
                        Optional ByRef AnsprechPartner As Object = Nothing, _
                        Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, _
                        Optional ByRef AnsprechpartnerTelefon As Object = Nothing, _
                        Optional ByRef AnsprechpartnerFax As Object = Nothing, _
                        Optional ByRef AnsprechpartnerVertreter As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeL4L5 As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe302 As Object = Nothing, _
                        Optional ByRef KrankenkassengruppePKV As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe3014 As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe105 As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe300 As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe21 As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeDALE As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeQS As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeLDT As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe295 As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeEDIKUR As Object = Nothing, _
                        Optional ByRef Krankenkassengruppe3014XML As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeASV As Object = Nothing, _
                        Optional ByRef KrankenkassengruppeDICM As Object = Nothing, _
                        Optional ByRef KartenIK As Object = Nothing, _
                        Optional ByRef NachrichtenFilter As Object = Nothing, _
                        Optional ByRef Zertifikat As Object = Nothing, _
                        Optional ByRef Bindungen As Object = Nothing, _
                        Optional ByRef Verschlüsselung As Object = Nothing, _
                        Optional ByRef Typ As Object = Nothing, _
                        Optional ByRef InternerVerteiler As Object = Nothing, _
                        Optional ByRef KostenträgerArt As Object = Nothing, _
                        Optional ByRef KostenträgerTyp As Object = Nothing, _
                        Optional ByRef Bundesland As Object = Nothing, _
                        Optional ByRef KostenträgerVerknüpfung As Object = Nothing, _
                        Optional ByRef HinweisText As Object = Nothing, _
                        Optional ByRef NAM1 As Object = Nothing, _
                        Optional ByRef NAM2 As Object = Nothing, _
                        Optional ByRef NAM3 As Object = Nothing, _
                        Optional ByRef NAM4 As Object = Nothing, _
                        Optional ByRef Adressen As Object = Nothing _
               )
      ' 46 names in parameter order; this list and the argument list in the call below must change
      ' together.
      Static afArgumentNames() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "Krankenkassengruppe", "KrankenkassengruppeL4L5", "Krankenkassengruppe302", "KrankenkassengruppePKV", "Krankenkassengruppe3014", "Krankenkassengruppe105", "Krankenkassengruppe300", "Krankenkassengruppe21", "KrankenkassengruppeDALE", "KrankenkassengruppeQS", "KrankenkassengruppeLDT", "Krankenkassengruppe295", "KrankenkassengruppeEDIKUR", "Krankenkassengruppe3014XML", "KrankenkassengruppeASV", "KrankenkassengruppeDICM", "KartenIK", "NachrichtenFilter", "Zertifikat", "Bindungen", "Verschlüsselung", "Typ", "InternerVerteiler", "KostenträgerArt", "KostenträgerTyp", "Bundesland", "KostenträgerVerknüpfung", "HinweisText", "NAM1", "NAM2", "NAM3", "NAM4", "Adressen"}

      ' If CheckRef or the helper raises a PCSVBException, control jumps to the Catch. The caller
      ' then gets a COMException instead of a normal return from this Sub.
      Try
         ' Every parameter is ByRef and is passed straight through, so values written by the
         ' helper land in the caller's variables.
         Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv( _
                Me.CheckRef(), _
                "KrankenkasseLesen", _
                afArgumentNames, _
                Nummer, _
                IK, _
                Name, _
                Straße, _
                PLZ, _
                Ort, _
                Telefon, _
                Hinweis, _
                AnsprechPartner, _
                AnsprechpartnerDirektruf, _
                AnsprechpartnerTelefon, _
                AnsprechpartnerFax, _
                AnsprechpartnerVertreter, _
                Krankenkassengruppe, _
                KrankenkassengruppeL4L5, _
                Krankenkassengruppe302, _
                KrankenkassengruppePKV, _
                Krankenkassengruppe3014, _
                Krankenkassengruppe105, _
                Krankenkassengruppe300, _
                Krankenkassengruppe21, _
                KrankenkassengruppeDALE, _
                KrankenkassengruppeQS, _
                KrankenkassengruppeLDT, _
                Krankenkassengruppe295, _
                KrankenkassengruppeEDIKUR, _
                Krankenkassengruppe3014XML, _
                KrankenkassengruppeASV, _
                KrankenkassengruppeDICM, _
                KartenIK, _
                NachrichtenFilter, _
                Zertifikat, _
                Bindungen, _
                Verschlüsselung, _
                Typ, _
                InternerVerteiler, _
                KostenträgerArt, _
                KostenträgerTyp, _
                Bundesland, _
                KostenträgerVerknüpfung, _
                HinweisText, _
                NAM1, _
                NAM2, _
                NAM3, _
                NAM4, _
                Adressen)
      Catch poExc As PCSVBException
         ' RecordLesen does not catch this. A failed read therefore leaves RecordLesen as this
         ' COMException before any Record is built.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Fills the four ByRef outputs; as in KrankenkasseLesen, omitted ones are discarded.
   ''' </summary>
   Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing, _
                                         Optional ByRef BenutzerHinzugefügt As Object = Nothing, _
                                         Optional ByRef ZeitModifiziert As Object = Nothing, _
                                         Optional ByRef BenutzerModifiziert As Object = Nothing _
                                        )
      ' Four names, matching the four ByRef parameters in order.
      Static afArgumentNames() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}

      Try
         ' All four values pass ByRef. Omitted ones still fill a slot, so the server always
         ' receives four arguments.
         Call ClntOrbHelper.prc_rvrvrvrv( _
               Me.CheckRef(), _
               "ModifikationsNachweisLesen", _
               afArgumentNames, _
               ZeitHinzugefügt, _
               BenutzerHinzugefügt, _
               ZeitModifiziert, _
               BenutzerModifiziert)
      Catch poExc As PCSVBException
         ' The helper call is the only step in the Try, so this is the only place its errors are
         ' converted.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Only Nummer is ByRef; every other field goes by value. Zertifikat, Bindungen and Adressen
   ''' cannot be written through this method, although KrankenkasseLesen returns them.
   ''' </summary>
   Public Sub KrankenkasseSchreiben( _
               Optional ByRef Nummer As Object = Nothing, _
                        Optional ByVal IK As Object = Nothing, _
                        Optional ByVal Name As Object = Nothing, _
                        Optional ByVal Straße As Object = Nothing, _
                        Optional ByVal PLZ As Object = Nothing, _
                        Optional ByVal Ort As Object = Nothing, _
                        Optional ByVal Telefon As Object = Nothing, _
                        Optional ByVal Hinweis As Object = Nothing, _
                        Optional ByVal AnsprechPartner As Object = Nothing, _
                        Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, _
                        Optional ByVal AnsprechpartnerTelefon As Object = Nothing, _
                        Optional ByVal AnsprechpartnerFax As Object = Nothing, _
                        Optional ByVal AnsprechpartnerVertreter As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeL4L5 As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe302 As Object = Nothing, _
                        Optional ByVal KrankenkassengruppePKV As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe3014 As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe105 As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe300 As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe21 As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeDALE As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeQS As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeLDT As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe295 As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeEDIKUR As Object = Nothing, _
                        Optional ByVal Krankenkassengruppe3014XML As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeASV As Object = Nothing, _
                        Optional ByVal KrankenkassengruppeDICM As Object = Nothing, _
                        Optional ByVal KartenIK As Object = Nothing, _
                        Optional ByVal NachrichtenFilter As Object = Nothing, _
                        Optional ByVal Verschlüsselung As Object = Nothing, _
                        Optional ByVal Typ As Object = Nothing, _
                        Optional ByVal InternerVerteiler As Object = Nothing, _
                        Optional ByVal KostenträgerArt As Object = Nothing, _
                        Optional ByVal KostenträgerTyp As Object = Nothing, _
                        Optional ByVal Bundesland As Object = Nothing, _
                        Optional ByVal KostenträgerVerknüpfung As Object = Nothing, _
                        Optional ByVal HinweisText As Object = Nothing, _
                        Optional ByVal NAM1 As Object = Nothing, _
                        Optional ByVal NAM2 As Object = Nothing, _
                        Optional ByVal NAM3 As Object = Nothing, _
                        Optional ByVal NAM4 As Object = Nothing _
               )
      ' 43 names, three fewer than KrankenkasseLesen (no Zertifikat, Bindungen or Adressen). From
      ' KartenIK onwards the positions therefore differ between the two lists.
      Static afArgumentNames() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "Krankenkassengruppe", "KrankenkassengruppeL4L5", "Krankenkassengruppe302", "KrankenkassengruppePKV", "Krankenkassengruppe3014", "Krankenkassengruppe105", "Krankenkassengruppe300", "Krankenkassengruppe21", "KrankenkassengruppeDALE", "KrankenkassengruppeQS", "KrankenkassengruppeLDT", "Krankenkassengruppe295", "KrankenkassengruppeEDIKUR", "Krankenkassengruppe3014XML", "KrankenkassengruppeASV", "KrankenkassengruppeDICM", "KartenIK", "NachrichtenFilter", "Verschlüsselung", "Typ", "InternerVerteiler", "KostenträgerArt", "KostenträgerTyp", "Bundesland", "KostenträgerVerknüpfung", "HinweisText", "NAM1", "NAM2", "NAM3", "NAM4"}

      ' A PCSVBException here skips the rest of the method. RecordSchreiben then never reaches its
      ' Convert.ToInt32 and returns no number.
      Try
         ' The argument list must follow afArgumentNames position for position. Nummer is the only
         ' slot the helper can write back into; RecordSchreiben reads it from there after the
         ' call.
         Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv _
                (Me.CheckRef(), "KrankenkasseSchreiben", afArgumentNames, Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, Krankenkassengruppe, KrankenkassengruppeL4L5, Krankenkassengruppe302, KrankenkassengruppePKV, Krankenkassengruppe3014, Krankenkassengruppe105, Krankenkassengruppe300, Krankenkassengruppe21, KrankenkassengruppeDALE, KrankenkassengruppeQS, KrankenkassengruppeLDT, Krankenkassengruppe295, KrankenkassengruppeEDIKUR, Krankenkassengruppe3014XML, KrankenkassengruppeASV, KrankenkassengruppeDICM, KartenIK, NachrichtenFilter, Verschlüsselung, Typ, InternerVerteiler, KostenträgerArt, KostenträgerTyp, Bundesland, KostenträgerVerknüpfung, HinweisText, NAM1, NAM2, NAM3, NAM4)
      Catch poExc As PCSVBException
         ' The COMException leaves through RecordSchreiben as well, since that method has no
         ' handler of its own.
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Each read is a remote call and nothing is cached; read it once into a local when it is needed
   ''' repeatedly.
   ''' </summary>
   Public ReadOnly Property Nummer() As Integer
      Get
         ' Empty list, because this getter sends no arguments. "get_Nummer" is the property-get
         ' form of the operation name, not a method name.
         Static afArgumentNames() As String = {}

         Try
            ' The result is returned as Integer straight from the helper. RecordLesen, by
            ' contrast, receives Nummer as Object and converts it with Convert.ToInt32.
            Return ClntOrbHelper.fnl_(Me.CheckRef(), _
                  "get_Nummer", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' sKartenIK is sent as a String under its own name, and the result comes back untyped as
   ''' Object. An empty or Nothing string is forwarded as given.
   ''' </summary>
   Public Function KrankenkassenIK(ByVal sKartenIK As String) As Object
      Static afArgumentNames() As String = {"sKartenIK"}

      Try
         Return ClntOrbHelper.fnv_vs(Me.CheckRef(), _
               "KrankenkassenIK", _
               afArgumentNames, _
               sKartenIK)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Default property, so obj("NAME") reads or writes one field by name. Get goes to "get_Feld"
   ''' and Set to "put_Feld".
   ''' </summary>
   Default Public Property Feld(ByVal sFeldName As String) As Object
      Get
         ' Getter and setter keep separate Static arrays because they send different argument
         ' sets: one name here, two in Set.
         Static afArgumentNames() As String = {"sFeldName"}

         Try
            ' Because Feld is the default property, obj("X") and obj.Feld("X") both end here and
            ' send "X" as sFeldName.
            Return ClntOrbHelper.fnv_vs(Me.CheckRef(), _
                  "get_Feld", _
                  afArgumentNames, _
                  sFeldName)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get

      Set(ByVal Value As Object)
         ' The setter sends the field name first and the new value second, under the name "value".
         Static afArgumentNames() As String = {"sFeldName", "value"}

         Try
            ' sFeldName goes before Value, matching the two-name list. Swapping them would send
            ' the value where the server expects the field name.
            ClntOrbHelper.prc_vsvv(Me.CheckRef(), _
                  "put_Feld", _
                  afArgumentNames, _
                  sFeldName, _
                  Value)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' ObjektKennung, ObjektEintrag and ObjektKriterien are read-only and send only get_&lt;name&gt;
   ''' with no arguments, one remote call per read.
   ''' </summary>
   Public ReadOnly Property ObjektKennung() As Object
      Get
         Static afArgumentNames() As String = {}

         Try
            Return ClntOrbHelper.fnv_(Me.CheckRef(), _
                  "get_ObjektKennung", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' The only one of the three with a typed result; the helper's value is returned as String.
   ''' </summary>
   Public ReadOnly Property ObjektEintrag() As String
      Get
         Static afArgumentNames() As String = {}

         Try
            Return ClntOrbHelper.fns_(Me.CheckRef(), _
                  "get_ObjektEintrag", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Returned as Object without inspection, like ObjektKennung.
   ''' </summary>
   Public ReadOnly Property ObjektKriterien() As Object
      Get
         Static afArgumentNames() As String = {}

         Try
            Return ClntOrbHelper.fnv_(Me.CheckRef(), _
                  "get_ObjektKriterien", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' sFelder is optional and goes out as Nothing when omitted. The result is handed back as Object
   ''' without inspection.
   ''' </summary>
   Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object
      Static afArgumentNames() As String = {"sFelder"}

      Try
         Return ClntOrbHelper.fnv_vv(Me.CheckRef(), _
               "RecordSetAusgabe", _
               afArgumentNames, _
               sFelder)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' The operation string spells the umlaut as "ue" ("SchluesselAbholen"), so the .NET member name
   ''' and the server name differ. Renaming the method must leave the string unchanged.
   ''' </summary>
   Public Sub SchlüsselAbholen()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "SchluesselAbholen", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Same "ue" spelling in the operation string as SchlüsselAbholen.
   ''' </summary>
   Public Sub SchlüsselBeantragen()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "SchluesselBeantragen", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Both umlauts are spelled out in the operation string: "ü" as "ue" and "Ü" as "Ue".
   ''' </summary>
   Public Sub CoCoNetSchlüsselÜbernehmen()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "CoCoNetSchluesselUebernehmen", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' vDateiInhalt is passed on as given; a Nothing or empty array is not checked locally.
   ''' </summary>
   Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As Array)
      ' One name for the single argument. vDateiInhalt is the only Array-typed parameter in the
      ' class.
      Static afArgumentNames() As String = {"vDateiInhalt"}

      Try
         ' The caller's array variable is passed on as given, ByRef, with no copy made here.
         Call ClntOrbHelper.prc_ray(Me.CheckRef(), _
               "ZertifikatSchluesselAusDateiEinlesen", _
               afArgumentNames, _
               vDateiInhalt)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Feld is ByRef, so the caller's variable itself goes to the helper and any value written to it
   ''' comes back.
   ''' </summary>
   Public Function KartenIKFeldLesen(ByRef Feld As String, ByVal Where As String) As Object
      ' Feld comes first and Where second, in the same order as the call.
      Static afArgumentNames() As String = {"Feld", "Where"}

      Try
         ' Where goes by value, so the caller's filter string cannot be changed by the call,
         ' unlike Feld.
         Return ClntOrbHelper.fnv_rsvs(Me.CheckRef(), _
               "KartenIKFeldLesen", _
               afArgumentNames, _
               Feld, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Unlike KartenIKFeldLesen, Felder is an Object and ByRef. The caller can pass an array or any
   ''' other value, and the variable is forwarded rather than a copy.
   ''' </summary>
   Public Function KartenIKFelderLesen(ByRef Felder As Object, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_rvvs(Me.CheckRef(), _
               "KartenIKFelderLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Same arguments and ByRef handling as KartenIKFelderLesen; only the operation string differs.
   ''' </summary>
   Public Function KartenIKRecordSetLesen(ByRef Felder As Object, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_rvvs(Me.CheckRef(), _
               "KartenIKRecordSetLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' The operation string spells "ä" as "ae" and "ü" as "ue" ("KostentraegerVerknuepfungLesen"),
   ''' unlike the member name.
   ''' </summary>
   Public Function KostenträgerVerknüpfungLesen(ByRef Feld As String, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Feld", "Where"}

      Try
         Return ClntOrbHelper.fnv_rsvs(Me.CheckRef(), _
               "KostentraegerVerknuepfungLesen", _
               afArgumentNames, _
               Feld, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Same "ae"/"ue" spelling in the operation string as KostenträgerVerknüpfungLesen, with Felder
   ''' ByRef as in the KartenIK readers.
   ''' </summary>
   Public Function KostenträgerVerknüpfungFelderLesen(ByRef Felder As Object, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_rvvs(Me.CheckRef(), _
               "KostentraegerVerknuepfungFelderLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Identical to KostenträgerVerknüpfungFelderLesen except for the operation string.
   ''' </summary>
   Public Function KostenträgerVerknüpfungRecordSetLesen(ByRef Felder As Object, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_rvvs(Me.CheckRef(), _
               "KostentraegerVerknuepfungRecordSetLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' sqlCon is optional and ByRef; when omitted, a local Nothing is sent and whatever comes back
   ''' is discarded. A PCSVBException still surfaces as a COMException rather than as False.
   ''' </summary>
   Public Function AdressenPapierSchreiben(ByVal sIK As String, ByVal vAdressen As Object, _
                                           Optional ByRef sqlCon As Object = Nothing) As Boolean
      ' Three names in call order. sqlCon comes last, so the two required values keep fixed
      ' positions whether or not it is given.
      Static afArgumentNames() As String = {"sIK", "vAdressen", "sqlCon"}

      Try
         ' The Boolean is returned as the helper gives it. A False is a normal return, distinct
         ' from the COMException raised for a PCSVBException.
         Return ClntOrbHelper.fnb_vsvvrv(Me.CheckRef(), _
               "AdressenPapierSchreiben", _
               afArgumentNames, _
               sIK, _
               vAdressen, _
               sqlCon)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' The session id is sent unchanged and is not checked locally, so an empty string goes to the
   ''' server as it is.
   ''' </summary>
   Public Sub OpenObject(ByVal sSessionId As String)
      ' One name for the single session argument.
      Static afArgumentNames() As String = {"sSessionId"}

      Try
         ' sSessionId is a ByVal String; a Nothing passed by the caller is forwarded as Nothing.
         Call ClntOrbHelper.prc_vs(Me.CheckRef(), _
               "OpenObject", _
               afArgumentNames, _
               sSessionId)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Nothing in this class records whether OpenObject was called, so CloseObject sends its call
   ''' every time.
   ''' </summary>
   Public Sub CloseObject()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "CloseObject", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' An omitted argument is sent as Nothing, not replaced by a local default where clause, sort
   ''' order or flag.
   ''' </summary>
   Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, _
          Optional ByVal sSortedBy As Object = Nothing, _
          Optional ByVal bNoReadFirst As Object = Nothing)
      ' Three names in parameter order. All three values are Object, so bNoReadFirst is not
      ' checked to be a Boolean before it is sent.
      Static afArgumentNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}

      Try
         Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef(), _
               "OpenRecordSet", _
               afArgumentNames, _
               sWhere, _
               sSortedBy, _
               bNoReadFirst)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' As with CloseObject, no local flag tracks an open record set, so the call is sent whether or
   ''' not OpenRecordSet ran.
   ''' </summary>
   Public Sub CloseRecordSet()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "CloseRecordSet", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Parameterized property. Set sends sFelder and then the value, named "value", to
   ''' "put_RecordSet"; Get sends only sFelder to "get_RecordSet".
   ''' </summary>
   Public Property RecordSet(ByVal sFelder As Object) As Object
      Set(ByVal Value As Object)
         ' Two names, because the index argument travels together with the assigned value.
         Static afArgumentNames() As String = {"sFelder", "value"}

         Try
            Call ClntOrbHelper.prc_vvvv(Me.CheckRef(), _
                  "put_RecordSet", _
                  afArgumentNames, _
                  sFelder, _
                  Value)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Set

      Get
         ' The getter sends only sFelder, so its list is kept apart from the setter's two-name
         ' list.
         Static afArgumentNames() As String = {"sFelder"}

         Try
            ' The result is returned as Object, unconverted, and is not remembered for the next
            ' read.
            Return ClntOrbHelper.fnv_vv(Me.CheckRef(), _
                  "get_RecordSet", _
                  afArgumentNames, _
                  sFelder)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Same shape as RecordSetAusgabe: an optional sFelder sent as Nothing when omitted, and an
   ''' untyped result.
   ''' </summary>
   Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object
      Static afArgumentNames() As String = {"sFelder"}

      Try
         Return ClntOrbHelper.fnv_vv(Me.CheckRef(), _
               "Objekt", _
               afArgumentNames, _
               sFelder)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Read-only, no arguments; each read is a fresh get_Liste call.
   ''' </summary>
   Public ReadOnly Property Liste() As Object
      Get
         Static afArgumentNames() As String = {}

         Try
            Return ClntOrbHelper.fnv_(Me.CheckRef(), _
                  "get_Liste", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Same shape as KartenIKFeldLesen: a ByRef String Feld and a by-value Where.
   ''' </summary>
   Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Feld", "Where"}

      Try
         Return ClntOrbHelper.fnv_rsvs(Me.CheckRef(), _
               "FeldLesen", _
               afArgumentNames, _
               Feld, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Felder is ByVal here, while KartenIKFelderLesen and the KostenträgerVerknüpfung readers take
   ''' it ByRef; nothing written to it reaches the caller.
   ''' </summary>
   Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object
      ' Both values are copies, so the caller's Felder object reference is not replaced by the
      ' call.
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), _
               "FelderLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Same argument types as FelderLesen, both by value; only the operation string differs.
   ''' </summary>
   Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object
      Static afArgumentNames() As String = {"Felder", "Where"}

      Try
         Return ClntOrbHelper.fnv_vvvs(Me.CheckRef(), _
               "RecordSetLesen", _
               afArgumentNames, _
               Felder, _
               Where)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' The position lives on the server; each read and each assignment is one remote call.
   ''' </summary>
   Public Property AbsolutePosition() As Integer
      Get
         ' Empty list for the getter; the setter keeps its own one-name list.
         Static afArgumentNames() As String = {}

         Try
            ' The position comes back as Integer directly from the helper.
            Return ClntOrbHelper.fnl_(Me.CheckRef(), _
                  "get_AbsolutePosition", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get

      Set(ByVal Value As Integer)
         ' The new position is sent under the lowercase name "value", as the other setters in this
         ' class do.
         Static afArgumentNames() As String = {"value"}

         Try
            ' No range check is made here, so a negative or out-of-range Integer is sent as is.
            Call ClntOrbHelper.prc_vl(Me.CheckRef(), _
                  "put_AbsolutePosition", _
                  afArgumentNames, _
                  Value)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Every read is a round trip, so a loop that tests EOF before each MoveNext makes two remote
   ''' calls per row.
   ''' </summary>
   Public ReadOnly Property EOF() As Boolean
      Get
         ' No arguments. The answer reflects the server's current position at the moment of the
         ' call.
         Static afArgumentNames() As String = {}

         Try
            ' The Boolean comes straight from the helper. A value read before MoveNext says
            ' nothing about the row after it, so it has to be read again.
            Return ClntOrbHelper.fnb_(Me.CheckRef(), _
                  "get_EOF", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Read-only and not cached: two reads in a row make two round trips and can differ if the
   ''' server's set changed in between.
   ''' </summary>
   Public ReadOnly Property RowCount() As Integer
      Get
         Static afArgumentNames() As String = {}

         Try
            Return ClntOrbHelper.fnl_(Me.CheckRef(), _
                  "get_RowCount", _
                  afArgumentNames)
         Catch poExc As PCSVBException
            Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Each call is a new remote call. Its Integer result is not stored anywhere in this class, so
   ''' the caller has to keep it.
   ''' </summary>
   Public Function NummerZiehen() As Integer
      Static afArgumentNames() As String = {}

      Try
         Return ClntOrbHelper.fnl_(Me.CheckRef(), _
               "NummerZiehen", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Function

   ''' <summary>
   ''' Takes no arguments and sends no record data. Field values reach the server through other
   ''' calls such as Feld or KrankenkasseSchreiben.
   ''' </summary>
   Public Sub Edit()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "Edit", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' An omitted Nummer is sent as Nothing; which record that addresses is decided on the server.
   ''' </summary>
   Public Sub AddNew(Optional ByVal Nummer As Object = Nothing)
      ' Nummer is ByVal here, unlike in KrankenkasseSchreiben, so a number chosen by the server
      ' cannot come back through this argument.
      Static afArgumentNames() As String = {"Nummer"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "AddNew", _
               afArgumentNames, _
               Nummer)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' No arguments; what gets saved depends on the earlier Edit, AddNew or field calls made on the
   ''' server side of this object.
   ''' </summary>
   Public Sub Update()
      Static afArgumentNames() As String = {}

      Try
         Call ClntOrbHelper.prc_( _
               Me.CheckRef(), _
               "Update", _
               afArgumentNames)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' As with AddNew, an omitted Nummer goes out as Nothing.
   ''' </summary>
   Public Sub Delete(Optional ByVal Nummer As Object = Nothing)
      ' Nummer is ByVal, so the caller's variable is not changed by the delete.
      Static afArgumentNames() As String = {"Nummer"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "Delete", _
               afArgumentNames, _
               Nummer)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' nZeilen is sent unchecked, whatever its sign or size.
   ''' </summary>
   Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing)
      ' Two names: the row count first, then the optional KennungLesen.
      Static afArgumentNames() As String = {"nZeilen", "KennungLesen"}

      Try
         ' nZeilen goes as Integer and KennungLesen as Object, which is Nothing when omitted.
         Call ClntOrbHelper.prc_vlvv(Me.CheckRef(), _
               "Move", _
               afArgumentNames, _
               nZeilen, _
               KennungLesen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' MoveFirst, MoveLast, MoveNext and MovePrevious share this one-argument shape; only the
   ''' operation string differs.
   ''' </summary>
   Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing)
      Static afArgumentNames() As String = {"KennungLesen"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "MoveFirst", _
               afArgumentNames, _
               KennungLesen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Same as MoveFirst except for the operation string "MoveLast".
   ''' </summary>
   Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing)
      Static afArgumentNames() As String = {"KennungLesen"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "MoveLast", _
               afArgumentNames, _
               KennungLesen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Same one-argument shape. KennungLesen is sent as Nothing when the caller leaves it out.
   ''' </summary>
   Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing)
      Static afArgumentNames() As String = {"KennungLesen"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "MoveNext", _
               afArgumentNames, _
               KennungLesen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Last of the four Move variants, differing only in its operation string.
   ''' </summary>
   Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing)
      Static afArgumentNames() As String = {"KennungLesen"}

      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef(), _
               "MovePrevious", _
               afArgumentNames, _
               KennungLesen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Unlike Move, nZeilen is required and there is no KennungLesen argument.
   ''' </summary>
   Public Sub Requery(ByVal nZeilen As Integer)
      Static afArgumentNames() As String = {"nZeilen"}

      Try
         Call ClntOrbHelper.prc_vl(Me.CheckRef(), _
               "Requery", _
               afArgumentNames, _
               nZeilen)
      Catch poExc As PCSVBException
         Throw New COMException(poExc.p_description, &H800A0000 + poExc.number)
      End Try
   End Sub

   ''' <summary>
   ''' Forwards to the base unchanged; StringRef2 reaches the base value through this override.
   ''' </summary>
   Public Overrides Property StringRef() As String
      Get
         ' MyBase skips this override and reads the base value directly, so the getter does not
         ' call itself.
         Return MyBase.StringRef
      End Get
      Set(ByVal value As String)
         ' Stores straight into the base, with no remote call and no validation here.
         MyBase.StringRef = value
      End Set
   End Property

   ''' <summary>
   ''' Same pass-through as StringRef; NoDestroy2 reaches the base value through this override.
   ''' </summary>
   Public Overrides Property NoDestroy() As Boolean
      Get
         ' Read from the base with no remote call.
         Return MyBase.NoDestroy
      End Get
      Set(ByVal value As Boolean)
         ' Written straight to the base; the value is not sent to the server by this setter.
         MyBase.NoDestroy = value
      End Set
   End Property

#Region ".Net interface"
#Region "Type converting methods"
   ''' <summary>
   ''' Not visible to COM. It turns the 46 ByRef outputs of KrankenkasseLesen into a typed Record.
   ''' </summary>
   <ComVisible(False)> Public Function RecordLesen() As Krankenkasse.Record
      ' r(45) declares 46 slots, 0 to 45, one per KrankenkasseLesen parameter; all start as
      ' Nothing.
      Dim r(45) As Object

      ' Positional: slot n receives parameter n. Adding or reordering a parameter of
      ' KrankenkasseLesen shifts every later index here and in the Record initializer below.
      KrankenkasseLesen _
             (r(0), _
              r(1), _
              r(2), _
              r(3), _
              r(4), _
              r(5), _
              r(6), _
              r(7), _
              r(8), _
              r(9), _
              r(10), _
              r(11), _
              r(12), _
              r(13), _
              r(14), _
              r(15), _
              r(16), _
              r(17), _
              r(18), _
              r(19), _
              r(20), _
              r(21), _
              r(22), _
              r(23), _
              r(24), _
              r(25), _
              r(26), _
              r(27), _
              r(28), _
              r(29), _
              r(30), _
              r(31), _
              r(32), _
              r(33), _
              r(34), _
              r(35), _
              r(36), _
              r(37), _
              r(38), _
              r(39), _
              r(40), _
              r(41), _
              r(42), _
              r(43), _
              r(44), _
              r(45))

      ' Convert.ToInt32 of Nothing gives 0 and Convert.ToString of Nothing gives "", so a slot the
      ' server left empty becomes 0 or "". In an Int32 slot, DBNull throws InvalidCastException
      ' and a non-numeric string throws FormatException. A number outside Int32 throws
      ' OverflowException. A Double is rounded to even, so 2.5 becomes 2. Slots 29 to 33, 39 and
      ' 45 are copied unconverted.
      Return New Krankenkasse.Record With {.Nummer = Convert.ToInt32(r(0)), _
              .IK = Convert.ToString(r(1)), _
              .Name = Convert.ToString(r(2)), _
              .Straße = Convert.ToString(r(3)), _
              .PLZ = Convert.ToString(r(4)), _
              .Ort = Convert.ToString(r(5)), _
              .Telefon = Convert.ToString(r(6)), _
              .Hinweis = Convert.ToString(r(7)), _
              .AnsprechPartner = Convert.ToString(r(8)), _
              .AnsprechpartnerDirektruf = Convert.ToString(r(9)), _
              .AnsprechpartnerTelefon = Convert.ToString(r(10)), _
              .AnsprechpartnerFax = Convert.ToString(r(11)), _
              .AnsprechpartnerVertreter = Convert.ToString(r(12)), _
              .Krankenkassengruppe = Convert.ToInt32(r(13)), _
              .KrankenkassengruppeL4L5 = Convert.ToInt32(r(14)), _
              .Krankenkassengruppe302 = Convert.ToInt32(r(15)), _
              .KrankenkassengruppePKV = Convert.ToInt32(r(16)), _
              .Krankenkassengruppe3014 = Convert.ToInt32(r(17)), _
              .Krankenkassengruppe105 = Convert.ToInt32(r(18)), _
              .Krankenkassengruppe300 = Convert.ToInt32(r(19)), _
              .Krankenkassengruppe21 = Convert.ToInt32(r(20)), _
              .KrankenkassengruppeDALE = Convert.ToInt32(r(21)), _
              .KrankenkassengruppeQS = Convert.ToInt32(r(22)), _
              .KrankenkassengruppeLDT = Convert.ToInt32(r(23)), _
              .Krankenkassengruppe295 = Convert.ToInt32(r(24)), _
              .KrankenkassengruppeEDIKUR = Convert.ToInt32(r(25)), _
              .Krankenkassengruppe3014XML = Convert.ToInt32(r(26)), _
              .KrankenkassengruppeASV = Convert.ToInt32(r(27)), _
              .KrankenkassengruppeDICM = Convert.ToInt32(r(28)), _
              .KartenIK = r(29), _
              .NachrichtenFilter = r(30), _
              .Zertifikat = r(31), _
              .Bindungen = r(32), _
              .Verschlüsselung = r(33), _
              .Typ = Convert.ToString(r(34)), _
              .InternerVerteiler = Convert.ToInt32(r(35)), _
              .KostenträgerArt = Convert.ToString(r(36)), _
              .KostenträgerTyp = Convert.ToString(r(37)), _
              .Bundesland = Convert.ToString(r(38)), _
              .KostenträgerVerknüpfung = r(39), _
              .HinweisText = Convert.ToInt32(r(40)), _
              .NAM1 = Convert.ToString(r(41)), _
              .NAM2 = Convert.ToString(r(42)), _
              .NAM3 = Convert.ToString(r(43)), _
              .NAM4 = Convert.ToString(r(44)), _
              .Adressen = r(45)}
   End Function

   ''' <summary>
   ''' Sends every Record field except Zertifikat, Bindungen and Adressen, then returns the Nummer
   ''' left in the ByRef slot. No field is skipped: a default Record sends 0 for each Int32 field
   ''' and Nothing for each string.
   ''' </summary>
   <ComVisible(False)> Public Function RecordSchreiben(ByVal r As Krankenkasse.Record) As Int32
      ' Boxed into a local so the ByRef Nummer of KrankenkasseSchreiben has a variable to write
      ' into. r is a ByVal copy, so its own Nummer is never updated.
      Dim oNummer As Object = r.Nummer

      ' Int32 fields are boxed as they are passed to the ByVal Object parameters, so the server
      ' receives numbers for them. Unset strings in a default Record arrive as Nothing, not as
      ' empty strings. Verschlüsselung is passed at position 31, right after NachrichtenFilter.
      KrankenkasseSchreiben _
             (oNummer, _
              r.IK, _
              r.Name, _
              r.Straße, _
              r.PLZ, _
              r.Ort, _
              r.Telefon, _
              r.Hinweis, _
              r.AnsprechPartner, _
              r.AnsprechpartnerDirektruf, _
              r.AnsprechpartnerTelefon, _
              r.AnsprechpartnerFax, _
              r.AnsprechpartnerVertreter, _
              r.Krankenkassengruppe, _
              r.KrankenkassengruppeL4L5, _
              r.Krankenkassengruppe302, _
              r.KrankenkassengruppePKV, _
              r.Krankenkassengruppe3014, _
              r.Krankenkassengruppe105, _
              r.Krankenkassengruppe300, _
              r.Krankenkassengruppe21, _
              r.KrankenkassengruppeDALE, _
              r.KrankenkassengruppeQS, _
              r.KrankenkassengruppeLDT, _
              r.Krankenkassengruppe295, _
              r.KrankenkassengruppeEDIKUR, _
              r.Krankenkassengruppe3014XML, _
              r.KrankenkassengruppeASV, _
              r.KrankenkassengruppeDICM, _
              r.KartenIK, _
              r.NachrichtenFilter, _
              r.Verschlüsselung, _
              r.Typ, _
              r.InternerVerteiler, _
              r.KostenträgerArt, _
              r.KostenträgerTyp, _
              r.Bundesland, _
              r.KostenträgerVerknüpfung, _
              r.HinweisText, _
              r.NAM1, _
              r.NAM2, _
              r.NAM3, _
              r.NAM4)

      ' If the slot comes back Nothing this returns 0; a value outside Int32 throws
      ' OverflowException.
      Return Convert.ToInt32(oNummer)
   End Function
#End Region

#Region "Explicit implementations"
   ''' <summary>
   ''' These private members are what COM calls reach through IKrankenkasse. Each only forwards to
   ''' the public member of the same name, which does the remote call and the error translation, so
   ''' behaviour changes belong there. ByRef/ByVal and Optional here must match IKrankenkasse
   ''' exactly.
   ''' </summary>
   Private Function Export2(Optional ByVal isStruktur As Object = Nothing) As Object Implements IKrankenkasse.Export
      ' Nothing from an omitted COM argument reaches Export unchanged and is sent as Nothing.
      Return Export(isStruktur)
   End Function

   Private Sub Import2(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IKrankenkasse.Import
      ' Both values are forwarded by value; vDummy stays Nothing when the COM caller leaves it
      ' out.
      Import(vVorgabe, vDummy)
   End Sub

   Private Function ObjektLeseFelder2() As Object Implements IKrankenkasse.ObjektLeseFelder
      ' Returns the public method's Object result unchanged.
      Return ObjektLeseFelder()
   End Function

   Private Function ObjektSchreibFelder2() As Object Implements IKrankenkasse.ObjektSchreibFelder
      ' Same forwarding as ObjektLeseFelder2.
      Return ObjektSchreibFelder()
   End Function

   Private Function ObjektIdentifikationsFelder2() As Object Implements IKrankenkasse.ObjektIdentifikationsFelder
      ' Same forwarding; errors arrive here already as COMException.
      Return ObjektIdentifikationsFelder()
   End Function

   ''' <summary>
   ''' Parameters are forwarded ByRef so values written by KrankenkasseLesen reach the COM caller's
   ''' variables.
   ''' </summary>
   Private Sub KrankenkasseLesen2(Optional ByRef Nummer As Object = Nothing, Optional ByRef IK As Object = Nothing, Optional ByRef Name As Object = Nothing, Optional ByRef Straße As Object = Nothing, Optional ByRef PLZ As Object = Nothing, Optional ByRef Ort As Object = Nothing, Optional ByRef Telefon As Object = Nothing, Optional ByRef Hinweis As Object = Nothing, Optional ByRef AnsprechPartner As Object = Nothing, Optional ByRef AnsprechpartnerDirektruf As Object = Nothing, Optional ByRef AnsprechpartnerTelefon As Object = Nothing, Optional ByRef AnsprechpartnerFax As Object = Nothing, Optional ByRef AnsprechpartnerVertreter As Object = Nothing, Optional ByRef Krankenkassengruppe As Object = Nothing, Optional ByRef KrankenkassengruppeL4L5 As Object = Nothing, Optional ByRef Krankenkassengruppe302 As Object = Nothing, Optional ByRef KrankenkassengruppePKV As Object = Nothing, Optional ByRef Krankenkassengruppe3014 As Object = Nothing, Optional ByRef Krankenkassengruppe105 As Object = Nothing, Optional ByRef Krankenkassengruppe300 As Object = Nothing, Optional ByRef Krankenkassengruppe21 As Object = Nothing, Optional ByRef KrankenkassengruppeDALE As Object = Nothing, Optional ByRef KrankenkassengruppeQS As Object = Nothing, Optional ByRef KrankenkassengruppeLDT As Object = Nothing, Optional ByRef Krankenkassengruppe295 As Object = Nothing, Optional ByRef KrankenkassengruppeEDIKUR As Object = Nothing, Optional ByRef Krankenkassengruppe3014XML As Object = Nothing, Optional ByRef KrankenkassengruppeASV As Object = Nothing, Optional ByRef KrankenkassengruppeDICM As Object = Nothing, Optional ByRef KartenIK As Object = Nothing, Optional ByRef NachrichtenFilter As Object = Nothing, Optional ByRef Zertifikat As Object = Nothing, Optional ByRef Bindungen As Object = Nothing, Optional ByRef Verschlüsselung As Object = Nothing, Optional ByRef Typ As Object = Nothing, Optional ByRef InternerVerteiler As Object = Nothing, Optional ByRef KostenträgerArt As Object = Nothing, Optional ByRef KostenträgerTyp As Object = Nothing, Optional ByRef Bundesland As Object = Nothing, Optional ByRef KostenträgerVerknüpfung As Object = Nothing, Optional ByRef HinweisText As Object = Nothing, Optional ByRef NAM1 As Object = Nothing, Optional ByRef NAM2 As Object = Nothing, Optional ByRef NAM3 As Object = Nothing, Optional ByRef NAM4 As Object = Nothing, Optional ByRef Adressen As Object = Nothing) Implements IKrankenkasse.KrankenkasseLesen
      ' The 46 ByRef parameters go on in the order the interface declares them. A different order
      ' would fill the wrong caller variables, although the call would still compile, since every
      ' parameter is Object.
      KrankenkasseLesen(Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, Krankenkassengruppe, KrankenkassengruppeL4L5, Krankenkassengruppe302, KrankenkassengruppePKV, Krankenkassengruppe3014, Krankenkassengruppe105, Krankenkassengruppe300, Krankenkassengruppe21, KrankenkassengruppeDALE, KrankenkassengruppeQS, KrankenkassengruppeLDT, Krankenkassengruppe295, KrankenkassengruppeEDIKUR, Krankenkassengruppe3014XML, KrankenkassengruppeASV, KrankenkassengruppeDICM, KartenIK, NachrichtenFilter, Zertifikat, Bindungen, Verschlüsselung, Typ, InternerVerteiler, KostenträgerArt, KostenträgerTyp, Bundesland, KostenträgerVerknüpfung, HinweisText, NAM1, NAM2, NAM3, NAM4, Adressen)
   End Sub

   Private Sub ModifikationsNachweisLesen2(Optional ByRef ZeitHinzugefügt As Object = Nothing, Optional ByRef BenutzerHinzugefügt As Object = Nothing, Optional ByRef ZeitModifiziert As Object = Nothing, Optional ByRef BenutzerModifiziert As Object = Nothing) Implements IKrankenkasse.ModifikationsNachweisLesen
      ' All four are forwarded ByRef, so the COM caller's variables receive the values.
      ModifikationsNachweisLesen(ZeitHinzugefügt, BenutzerHinzugefügt, ZeitModifiziert, BenutzerModifiziert)
   End Sub

   ''' <summary>
   ''' Nummer is forwarded ByRef so a number written back by the helper reaches the COM caller.
   ''' </summary>
   Private Sub KrankenkasseSchreiben2(Optional ByRef Nummer As Object = Nothing, Optional ByVal IK As Object = Nothing, Optional ByVal Name As Object = Nothing, Optional ByVal Straße As Object = Nothing, Optional ByVal PLZ As Object = Nothing, Optional ByVal Ort As Object = Nothing, Optional ByVal Telefon As Object = Nothing, Optional ByVal Hinweis As Object = Nothing, Optional ByVal AnsprechPartner As Object = Nothing, Optional ByVal AnsprechpartnerDirektruf As Object = Nothing, Optional ByVal AnsprechpartnerTelefon As Object = Nothing, Optional ByVal AnsprechpartnerFax As Object = Nothing, Optional ByVal AnsprechpartnerVertreter As Object = Nothing, Optional ByVal Krankenkassengruppe As Object = Nothing, Optional ByVal KrankenkassengruppeL4L5 As Object = Nothing, Optional ByVal Krankenkassengruppe302 As Object = Nothing, Optional ByVal KrankenkassengruppePKV As Object = Nothing, Optional ByVal Krankenkassengruppe3014 As Object = Nothing, Optional ByVal Krankenkassengruppe105 As Object = Nothing, Optional ByVal Krankenkassengruppe300 As Object = Nothing, Optional ByVal Krankenkassengruppe21 As Object = Nothing, Optional ByVal KrankenkassengruppeDALE As Object = Nothing, Optional ByVal KrankenkassengruppeQS As Object = Nothing, Optional ByVal KrankenkassengruppeLDT As Object = Nothing, Optional ByVal Krankenkassengruppe295 As Object = Nothing, Optional ByVal KrankenkassengruppeEDIKUR As Object = Nothing, Optional ByVal Krankenkassengruppe3014XML As Object = Nothing, Optional ByVal KrankenkassengruppeASV As Object = Nothing, Optional ByVal KrankenkassengruppeDICM As Object = Nothing, Optional ByVal KartenIK As Object = Nothing, Optional ByVal NachrichtenFilter As Object = Nothing, Optional ByVal Verschlüsselung As Object = Nothing, Optional ByVal Typ As Object = Nothing, Optional ByVal InternerVerteiler As Object = Nothing, Optional ByVal KostenträgerArt As Object = Nothing, Optional ByVal KostenträgerTyp As Object = Nothing, Optional ByVal Bundesland As Object = Nothing, Optional ByVal KostenträgerVerknüpfung As Object = Nothing, Optional ByVal HinweisText As Object = Nothing, Optional ByVal NAM1 As Object = Nothing, Optional ByVal NAM2 As Object = Nothing, Optional ByVal NAM3 As Object = Nothing, Optional ByVal NAM4 As Object = Nothing) Implements IKrankenkasse.KrankenkasseSchreiben
      ' Only Nummer travels by reference; IK through NAM4 are copies, as in the public method.
      KrankenkasseSchreiben(Nummer, IK, Name, Straße, PLZ, Ort, Telefon, Hinweis, AnsprechPartner, AnsprechpartnerDirektruf, AnsprechpartnerTelefon, AnsprechpartnerFax, AnsprechpartnerVertreter, Krankenkassengruppe, KrankenkassengruppeL4L5, Krankenkassengruppe302, KrankenkassengruppePKV, Krankenkassengruppe3014, Krankenkassengruppe105, Krankenkassengruppe300, Krankenkassengruppe21, KrankenkassengruppeDALE, KrankenkassengruppeQS, KrankenkassengruppeLDT, Krankenkassengruppe295, KrankenkassengruppeEDIKUR, Krankenkassengruppe3014XML, KrankenkassengruppeASV, KrankenkassengruppeDICM, KartenIK, NachrichtenFilter, Verschlüsselung, Typ, InternerVerteiler, KostenträgerArt, KostenträgerTyp, Bundesland, KostenträgerVerknüpfung, HinweisText, NAM1, NAM2, NAM3, NAM4)
   End Sub

   Private ReadOnly Property Nummer2() As Integer Implements IKrankenkasse.Nummer
      Get
         ' Each COM read of Nummer reaches get_Nummer through the public property, one remote call
         ' per read.
         Return Nummer
      End Get
   End Property

   Private Function KrankenkassenIK2(ByVal sKartenIK As String) As Object Implements IKrankenkasse.KrankenkassenIK
      Return KrankenkassenIK(sKartenIK)
   End Function

   Private Property Feld2(ByVal sFeldName As String) As Object Implements IKrankenkasse.Feld
      Get
         ' Reading through COM calls the public default property, which sends get_Feld.
         Return Feld(sFeldName)
      End Get
      Set(ByVal Value As Object)
         ' Assigning runs the public Set, which sends put_Feld with the name first and the value
         ' second.
         Feld(sFeldName) = Value
      End Set
   End Property

   Private ReadOnly Property ObjektKennung2() As Object Implements IKrankenkasse.ObjektKennung
      Get
         ' One get_ObjektKennung call per COM read.
         Return ObjektKennung
      End Get
   End Property

   Private ReadOnly Property ObjektEintrag2() As String Implements IKrankenkasse.ObjektEintrag
      Get
         ' Returns the String from the public property unchanged.
         Return ObjektEintrag
      End Get
   End Property

   Private ReadOnly Property ObjektKriterien2() As Object Implements IKrankenkasse.ObjektKriterien
      Get
         ' One get_ObjektKriterien call per COM read.
         Return ObjektKriterien
      End Get
   End Property

   Private Function RecordSetAusgabe2(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenkasse.RecordSetAusgabe
      ' An omitted sFelder stays Nothing on its way to the public method.
      Return RecordSetAusgabe(sFelder)
   End Function

   Private Sub SchlüsselAbholen2() Implements IKrankenkasse.SchlüsselAbholen
      ' No arguments; the public method sends "SchluesselAbholen".
      SchlüsselAbholen()
   End Sub

   Private Sub SchlüsselBeantragen2() Implements IKrankenkasse.SchlüsselBeantragen
      ' The public method sends "SchluesselBeantragen".
      SchlüsselBeantragen()
   End Sub

   Private Sub CoCoNetSchlüsselÜbernehmen2() Implements IKrankenkasse.CoCoNetSchlüsselÜbernehmen
      ' The public method sends "CoCoNetSchluesselUebernehmen".
      CoCoNetSchlüsselÜbernehmen()
   End Sub

   Private Sub ZertifikatSchlüsselAusDateiEinlesen2(ByRef vDateiInhalt As Array) Implements IKrankenkasse.ZertifikatSchlüsselAusDateiEinlesen
      ' The array variable is forwarded ByRef, so the COM caller's variable is the one handed on.
      ZertifikatSchlüsselAusDateiEinlesen(vDateiInhalt)
   End Sub

   Private Function KartenIKFeldLesen2(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenkasse.KartenIKFeldLesen
      ' Feld stays ByRef through both layers, so a value written into it reaches the COM caller.
      Return KartenIKFeldLesen(Feld, Where)
   End Function

   Private Function KartenIKFelderLesen2(ByRef Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.KartenIKFelderLesen
      ' Felder is forwarded ByRef, as in the public method.
      Return KartenIKFelderLesen(Felder, Where)
   End Function

   Private Function KartenIKRecordSetLesen2(ByRef Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.KartenIKRecordSetLesen
      ' Same ByRef forwarding as KartenIKFelderLesen2.
      Return KartenIKRecordSetLesen(Felder, Where)
   End Function

   Private Function KostenträgerVerknüpfungLesen2(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenkasse.KostenträgerVerknüpfungLesen
      ' Feld is ByRef through both layers.
      Return KostenträgerVerknüpfungLesen(Feld, Where)
   End Function

   Private Function KostenträgerVerknüpfungFelderLesen2(ByRef Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.KostenträgerVerknüpfungFelderLesen
      ' Felder is forwarded ByRef.
      Return KostenträgerVerknüpfungFelderLesen(Felder, Where)
   End Function

   Private Function KostenträgerVerknüpfungRecordSetLesen2(ByRef Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.KostenträgerVerknüpfungRecordSetLesen
      ' Felder is forwarded ByRef; Where is a copy.
      Return KostenträgerVerknüpfungRecordSetLesen(Felder, Where)
   End Function

   Private Function AdressenPapierSchreiben2(ByVal sIK As String, ByVal vAdressen As Object, Optional ByRef sqlCon As Object = Nothing) As Boolean Implements IKrankenkasse.AdressenPapierSchreiben
      ' sqlCon is forwarded ByRef, so the COM caller's variable is the one passed on when it
      ' supplies one.
      Return AdressenPapierSchreiben(sIK, vAdressen, sqlCon)
   End Function

   Private Sub OpenObject2(ByVal sSessionId As String) Implements IKrankenkasse.OpenObject
      ' The session id string is passed through unchanged.
      OpenObject(sSessionId)
   End Sub

   Private Sub CloseObject2() Implements IKrankenkasse.CloseObject
      ' No arguments and no local state change.
      CloseObject()
   End Sub

   Private Sub OpenRecordSet2(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IKrankenkasse.OpenRecordSet
      ' The three optional values stay Nothing when the COM caller omits them.
      OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
   End Sub

   Private Sub CloseRecordSet2() Implements IKrankenkasse.CloseRecordSet
      ' No arguments and no local state change.
      CloseRecordSet()
   End Sub

   Private Property RecordSet2(ByVal sFelder As Object) As Object Implements IKrankenkasse.RecordSet
      Set(ByVal Value As Object)
         ' Assigns through the public property, which sends put_RecordSet with sFelder and the
         ' value.
         RecordSet(sFelder) = Value
      End Set
      Get
         ' Reads through the public property, which sends get_RecordSet.
         Return RecordSet(sFelder)
      End Get
   End Property

   Private Function Objekt2(Optional ByVal sFelder As Object = Nothing) As Object Implements IKrankenkasse.Objekt
      ' An omitted sFelder is passed as Nothing.
      Return Objekt(sFelder)
   End Function

   Private ReadOnly Property Liste2() As Object Implements IKrankenkasse.Liste
      Get
         ' One get_Liste call per COM read.
         Return Liste
      End Get
   End Property

   Private Function FeldLesen2(ByRef Feld As String, ByVal Where As String) As Object Implements IKrankenkasse.FeldLesen
      ' Feld is ByRef through both layers.
      Return FeldLesen(Feld, Where)
   End Function

   Private Function FelderLesen2(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.FelderLesen
      ' Felder is a copy in both layers, so the COM caller's value is never replaced.
      Return FelderLesen(Felder, Where)
   End Function

   Private Function RecordSetLesen2(ByVal Felder As Object, ByVal Where As String) As Object Implements IKrankenkasse.RecordSetLesen
      ' Same by-value forwarding as FelderLesen2.
      Return RecordSetLesen(Felder, Where)
   End Function

   Private Property AbsolutePosition2() As Integer Implements IKrankenkasse.AbsolutePosition
      Get
         ' Each COM read becomes one get_AbsolutePosition call.
         Return AbsolutePosition
      End Get
      Set(ByVal Value As Integer)
         ' Each COM write becomes one put_AbsolutePosition call, with no range check on the way.
         AbsolutePosition = Value
      End Set
   End Property

   Private ReadOnly Property EOF2() As Boolean Implements IKrankenkasse.EOF
      Get
         ' Each COM read becomes one get_EOF call.
         Return EOF
      End Get
   End Property

   Private ReadOnly Property RowCount2() As Integer Implements IKrankenkasse.RowCount
      Get
         ' Each COM read becomes one get_RowCount call.
         Return RowCount
      End Get
   End Property

   Private Function NummerZiehen2() As Integer Implements IKrankenkasse.NummerZiehen
      ' The drawn number is returned to the COM caller; this wrapper keeps no copy.
      Return NummerZiehen()
   End Function

   Private Sub Edit2() Implements IKrankenkasse.Edit
      ' No arguments; forwards to the public Edit.
      Edit()
   End Sub

   Private Sub AddNew2(Optional ByVal Nummer As Object = Nothing) Implements IKrankenkasse.AddNew
      ' Nummer is a copy, as in the public AddNew.
      AddNew(Nummer)
   End Sub

   Private Sub Update2() Implements IKrankenkasse.Update
      ' The brackets make the compiler read Update as an identifier, so the call reaches the
      ' public Update method of this class.
      [Update]()
   End Sub

   Private Sub Delete2(Optional ByVal Nummer As Object = Nothing) Implements IKrankenkasse.Delete
      ' Nummer is a copy, as in the public Delete.
      Delete(Nummer)
   End Sub

   Private Sub Move2(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse.Move
      ' Both values are forwarded as given; KennungLesen stays Nothing when omitted.
      Move(nZeilen, KennungLesen)
   End Sub

   Private Sub MoveFirst2(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse.MoveFirst
      ' KennungLesen stays Nothing when the COM caller omits it.
      MoveFirst(KennungLesen)
   End Sub

   Private Sub MoveLast2(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse.MoveLast
      ' Same forwarding as MoveFirst2.
      MoveLast(KennungLesen)
   End Sub

   Private Sub MoveNext2(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse.MoveNext
      ' Same forwarding as MoveFirst2.
      MoveNext(KennungLesen)
   End Sub

   Private Sub MovePrevious2(Optional ByVal KennungLesen As Object = Nothing) Implements IKrankenkasse.MovePrevious
      ' Same forwarding as MoveFirst2.
      MovePrevious(KennungLesen)
   End Sub

   Private Sub Requery2(ByVal nZeilen As Integer) Implements IKrankenkasse.Requery
      ' nZeilen is required on both layers and forwarded as Integer.
      Requery(nZeilen)
   End Sub

   Private Property StringRef2() As String Implements IKrankenkasse.StringRef
      Get
         ' Goes through the public override, which in turn reads MyBase.StringRef, so no remote
         ' call happens.
         Return StringRef
      End Get
      Set(ByVal value As String)
         ' Stored through the public override into the base value.
         StringRef = value
      End Set
   End Property

   Private Property NoDestroy2() As Boolean Implements IKrankenkasse.NoDestroy
      Get
         ' Reads the base value through the public override.
         Return NoDestroy
      End Get
      Set(ByVal value As Boolean)
         ' Stored in the base through the public override, with no server call.
         NoDestroy = value
      End Set
   End Property
#End Region
#End Region
End Class
