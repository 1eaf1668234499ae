' Provides a COM-visible client class in which most members forward to a remote object. Each
' forwarding call passes Me.CheckRef, a remote operation name, an array of parameter names and the
' arguments to a ClntOrbHelper routine chosen by the shape of those arguments. The class has no
' record or cursor fields of its own, so reads, writes, record-set navigation and edit/update
' calls all act on state held behind CheckRef. Every forwarding call turns a PCSVBException into a
' COMException so COM callers receive an HRESULT. RecordLesen and RecordSchreiben pack the
' nineteen fields into the Record structure for .NET callers, and the private members at the end
' route IICD10Codes calls to the public members.
Imports vbFCS
Imports System.Runtime.InteropServices

''' <summary>
''' ClassInterfaceType.None stops .NET from generating a class interface, so COM clients reach this
''' object only through implemented interfaces, with IICD10Codes as the default. The Guid and ProgId
''' are what COM registration records for creating the object by name.
''' </summary>
<ComVisible(True)>
<Guid("89AB6ED8-AD88-5DDD-ADA4-70E47AF39AE6")>
<ProgId("PriteRia.ICD10Codes")>
<ComDefaultInterface(GetType(IICD10Codes))>
<ClassInterface(ClassInterfaceType.None)>
Public NotInheritable Class ICD10Codes
   Inherits IXRORIOObject
   Implements IICD10Codes

   ''' <summary>
   ''' Type identifier string returned by getId. It is a fixed constant, separate from the class
   ''' name below.
   ''' </summary>
   Const sTypeId As String = "IDL:IXRORIO/ICD10Codes:1.0"
   ''' <summary>
   ''' Name reported through the ClassName override. It is kept separate from sTypeId, so changing
   ''' one does not change the other.
   ''' </summary>
   Const _sClassName As String = "ICD10Codes"

   ''' <summary>
   ''' Overrides the base member to report this class's fixed type identifier. It makes no remote
   ''' call.
   ''' </summary>
   Public Overrides Function getId() As String
      Return sTypeId
   End Function

   Protected Overrides ReadOnly Property ClassName As String
      Get
         Return _sClassName
      End Get
   End Property

   ''' <summary>
   ''' Sends the remote Export operation through fnv_vv with one optional argument. When isStruktur
   ''' is omitted, Nothing is sent as-is, and the helper's result is returned unchanged.
   ''' </summary>
   Public Function Export(Optional isStruktur As Object = Nothing) As Object

      ' A Static local is initialised on the first call and reused afterwards, so the name array
      ' is built once per instance. Its entries must stay in the same order as the arguments
      ' handed to the helper; every member below follows this pattern.
      Static asParamNamen() As String = {"isStruktur"}
      Try
         ' Assigning to the function name sets the return value. No Return statement follows, so
         ' if the helper throws, the Catch block decides the outcome.
         Export = ClntOrbHelper.fnv_vv(Me.CheckRef, "Export", asParamNamen,
                                       isStruktur)
      Catch exc As PCSVBException
         ' &H800A0000 has the failure bit set and facility 0x0A. Adding the exception's number
         ' puts that number in the low word, so number 13 gives &H800A000D. The exception's
         ' p_description becomes the COM error message.
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Forwards both arguments. vDummy is declared optional here, but it is always sent, as Nothing
   ''' when it is left out.
   ''' </summary>
   Public Sub Import(vVorgabe As Object, Optional vDummy As Object = Nothing)

      ' Two names for two arguments. vDummy is listed even when the caller omits it, because the
      ' helper always receives both.
      Static asParamNamen() As String = {"vVorgabe", "vDummy"}
      Try
         ' The remote operation string is "_Import", with a leading underscore, not the public
         ' method name. Callers are matched by this string, so renaming the .NET method does not
         ' affect it.
         Call ClntOrbHelper.prc_vvvv(Me.CheckRef, "_Import", asParamNamen,
                                     vVorgabe,
                                     vDummy)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Takes no arguments, so it pairs an empty name array with the argument-less fnv_ helper and
   ''' returns whatever that helper yields.
   ''' </summary>
   Public Function ObjektLeseFelder() As Object

      Static asParamNamen() As String = {}
      Try
         ObjektLeseFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektLeseFelder", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Same shape as ObjektLeseFelder. Only the remote operation name differs.
   ''' </summary>
   Public Function ObjektSchreibFelder() As Object

      Static asParamNamen() As String = {}
      Try
         ObjektSchreibFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektSchreibFelder", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Same argument-less shape again, sent under the remote name ObjektIdentifikationsFelder.
   ''' </summary>
   Public Function ObjektIdentifikationsFelder() As Object

      Static asParamNamen() As String = {}
      Try
         ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(Me.CheckRef, "ObjektIdentifikationsFelder", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Reads all nineteen fields of the current entry in one remote call. Every parameter is ByRef,
   ''' so values stored into them reach the caller's variables, and RecordLesen depends on that. Any
   ''' argument the caller leaves out is passed as Nothing.
   ''' </summary>
   Public Overloads Sub ICD10_CodesLesen(Optional ByRef Nummer As Object = Nothing,
                                        Optional ByRef Ebene As Object = Nothing,
                                        Optional ByRef Ort As Object = Nothing,
                                        Optional ByRef Art As Object = Nothing,
                                        Optional ByRef VierSt As Object = Nothing,
                                        Optional ByRef KapNr As Object = Nothing,
                                        Optional ByRef GrVon As Object = Nothing,
                                        Optional ByRef Code As Object = Nothing,
                                        Optional ByRef NormCode As Object = Nothing,
                                        Optional ByRef CodeOhnePunkt As Object = Nothing,
                                        Optional ByRef Titel As Object = Nothing,
                                        Optional ByRef Grundleiden As Object = Nothing,
                                        Optional ByRef MortL1Code As Object = Nothing,
                                        Optional ByRef MortL2Code As Object = Nothing,
                                        Optional ByRef MortL3Code As Object = Nothing,
                                        Optional ByRef MortL4Code As Object = Nothing,
                                        Optional ByRef MorbLCode As Object = Nothing,
                                        Optional ByRef SexCode As Object = Nothing,
                                        Optional ByRef SexFehlerTyp As Object = Nothing)

      ' Nineteen names, one for each parameter in declaration order. The argument list on the
      ' helper call must keep exactly this order, or values would travel under the wrong names.
      Static asParamNamen() As String = {"Nummer", "Ebene", "Ort", "Art", "VierSt", "KapNr", "GrVon", "Code", "NormCode", "CodeOhnePunkt", "Titel", "Grundleiden", "MortL1Code", "MortL2Code", "MortL3Code", "MortL4Code", "MorbLCode", "SexCode", "SexFehlerTyp"}
      Try
         ' All nineteen variables are passed on in the same order as the names. Because this
         ' method's own parameters are ByRef, they can be passed straight through without local
         ' copies.
         Call ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(Me.CheckRef, "ICD10_CodesLesen", asParamNamen,
                                       Nummer, Ebene, Ort, Art, VierSt, KapNr, GrVon, Code, NormCode, CodeOhnePunkt, Titel, Grundleiden, MortL1Code, MortL2Code, MortL3Code, MortL4Code, MorbLCode, SexCode, SexFehlerTyp)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Writes all nineteen fields in one remote call. Only Nummer is ByRef, so it is the only
   ''' argument through which a value could come back; the other eighteen are passed by value.
   ''' </summary>
   Public Overloads Sub ICD10_CodesSchreiben(Optional ByRef Nummer As Object = Nothing,
                                        Optional Ebene As Object = Nothing,
                                        Optional Ort As Object = Nothing,
                                        Optional Art As Object = Nothing,
                                        Optional VierSt As Object = Nothing,
                                        Optional KapNr As Object = Nothing,
                                        Optional GrVon As Object = Nothing,
                                        Optional Code As Object = Nothing,
                                        Optional NormCode As Object = Nothing,
                                        Optional CodeOhnePunkt As Object = Nothing,
                                        Optional Titel As Object = Nothing,
                                        Optional Grundleiden As Object = Nothing,
                                        Optional MortL1Code As Object = Nothing,
                                        Optional MortL2Code As Object = Nothing,
                                        Optional MortL3Code As Object = Nothing,
                                        Optional MortL4Code As Object = Nothing,
                                        Optional MorbLCode As Object = Nothing,
                                        Optional SexCode As Object = Nothing,
                                        Optional SexFehlerTyp As Object = Nothing)

      ' Same nineteen names in the same order as the read side, so a Record's fields line up with
      ' the same names whether they are read or written.
      Static asParamNamen() As String = {"Nummer", "Ebene", "Ort", "Art", "VierSt", "KapNr", "GrVon", "Code", "NormCode", "CodeOhnePunkt", "Titel", "Grundleiden", "MortL1Code", "MortL2Code", "MortL3Code", "MortL4Code", "MorbLCode", "SexCode", "SexFehlerTyp"}
      Try
         Call ClntOrbHelper.prc_rvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(Me.CheckRef, "ICD10_CodesSchreiben", asParamNamen,
                                       Nummer, Ebene, Ort, Art, VierSt, KapNr, GrVon, Code, NormCode, CodeOhnePunkt, Titel, Grundleiden, MortL1Code, MortL2Code, MortL3Code, MortL4Code, MorbLCode, SexCode, SexFehlerTyp)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Read-only. Each access makes a remote get_Nummer call, with fnl_ supplying the Integer
   ''' result, and nothing is cached between reads.
   ''' </summary>
   Public ReadOnly Property Nummer As Integer
      Get
         Static asParamNamen() As String = {}
         Try
            Nummer = ClntOrbHelper.fnl_(Me.CheckRef, "get_Nummer", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' This is the default property, so obj("Titel") reads or writes a single field by name. The
   ''' getter sends get_Feld with the name. The setter sends put_Feld with the name and then the
   ''' value, in that order to match its two-entry name array.
   ''' </summary>
   Default Public Overloads Property Feld(ByVal sFeldName As String) As Object
      Get
         Static asParamNamen() As String = {"sFeldName"}
         Try
            Feld = ClntOrbHelper.fnv_vs(Me.CheckRef, "get_Feld", asParamNamen, sFeldName)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
      Set(value As Object)
         Static asParamNamen() As String = {"sFeldName", "value"}
         Try
            Call ClntOrbHelper.prc_vsvv(Me.CheckRef, "put_Feld", asParamNamen, sFeldName, value)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Remote read-only property using the get_ naming convention. The result comes back through
   ''' fnv_ as an Object.
   ''' </summary>
   Public ReadOnly Property ObjektKennung As Object
      Get
         Static asParamNamen() As String = {}
         Try
            ObjektKennung = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKennung", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Same get_ pattern, but fns_ is used so that the result arrives typed as a String.
   ''' </summary>
   Public ReadOnly Property ObjektEintrag As String
      Get
         Static asParamNamen() As String = {}
         Try
            ObjektEintrag = ClntOrbHelper.fns_(Me.CheckRef, "get_ObjektEintrag", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Same get_ pattern, with the result returned as an Object.
   ''' </summary>
   Public ReadOnly Property ObjektKriterien As Object
      Get
         Static asParamNamen() As String = {}
         Try
            ObjektKriterien = ClntOrbHelper.fnv_(Me.CheckRef, "get_ObjektKriterien", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Sends the optional field selection under the remote name RecordSetAusgabe. When sFelder is
   ''' omitted, Nothing is sent as-is.
   ''' </summary>
   Public Function RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object

      Static asParamNamen() As String = {"sFelder"}
      Try
         RecordSetAusgabe = ClntOrbHelper.fnv_vv(Me.CheckRef, "RecordSetAusgabe", asParamNamen,
                                       sFelder)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function


   ''' <summary>
   ''' Hands the session ID string to the remote OpenObject. No local flag records whether an object
   ''' is open, so OpenObject and CloseObject calls are sent in whatever order callers make them.
   ''' </summary>
   Public Sub OpenObject(sSessionId As String)

      Static asParamNamen() As String = {"sSessionId"}
      Try
         Call ClntOrbHelper.prc_vs(Me.CheckRef, "OpenObject", asParamNamen,
                                   sSessionId)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Argument-less remote call through prc_. It has no return value.
   ''' </summary>
   Public Sub CloseObject()

      Static asParamNamen() As String = {}
      Try
         Call ClntOrbHelper.prc_(Me.CheckRef, "CloseObject", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' All three arguments are optional Objects. Omitted ones go out as Nothing, so the remote side
   ''' always receives three slots, whether or not a filter, a sort order or bNoReadFirst is given.
   ''' </summary>
   Public Overloads Sub OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing)

      Static asParamNamen() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
      Try
         Call ClntOrbHelper.prc_vvvvvv(Me.CheckRef, "OpenRecordSet", asParamNamen,
                                       sWhere, sSortedBy, bNoReadFirst)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Argument-less remote call, sent under the name CloseRecordSet.
   ''' </summary>
   Public Overloads Sub CloseRecordSet()

      Static asParamNamen() As String = {}
      Try
         Call ClntOrbHelper.prc_(Me.CheckRef, "CloseRecordSet", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Both accessors take sFelder. Set sends sFelder and then value to put_RecordSet, and Get sends
   ''' sFelder to get_RecordSet. The Set block comes before Get here, which VB allows.
   ''' </summary>
   Public Overloads Property RecordSet(sFelder As Object) As Object
      Set(value As Object)
         Static asParamNamen() As String = {"sFelder", "value"}
         Try
            Call ClntOrbHelper.prc_vvvv(Me.CheckRef, "put_RecordSet", asParamNamen,
                                        sFelder, value)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Set
      Get
         Static asParamNamen() As String = {"sFelder"}
         Try
            RecordSet = ClntOrbHelper.fnv_vv(Me.CheckRef, "get_RecordSet", asParamNamen,
                                             sFelder)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Sends the optional field selection under the remote name Objekt and returns the helper's
   ''' Object result.
   ''' </summary>
   Public Function Objekt(Optional sFelder As Object = Nothing) As Object

      Static asParamNamen() As String = {"sFelder"}
      Try
         Objekt = ClntOrbHelper.fnv_vv(Me.CheckRef, "Objekt", asParamNamen,
                                       sFelder)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Read-only remote property. The remote side is asked again on every access.
   ''' </summary>
   Public ReadOnly Property Liste As Object
      Get
         Static asParamNamen() As String = {}
         Try
            Liste = ClntOrbHelper.fnv_(Me.CheckRef, "get_Liste", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Feld is a ByRef String, so a value the call writes back reaches the caller, while Where is
   ''' passed by value. fnv_rsvs carries this string-by-reference, string-by-value shape.
   ''' </summary>
   Public Function FeldLesen(ByRef Feld As String, Where As String) As Object

      Static asParamNamen() As String = {"Feld", "Where"}
      Try
         FeldLesen = ClntOrbHelper.fnv_rsvs(Me.CheckRef, "FeldLesen", asParamNamen,
                                       Feld, Where)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' FelderLesen and RecordSetLesen share fnv_vvvs and identical name arrays. Only the remote
   ''' operation name tells them apart.
   ''' </summary>
   Public Function FelderLesen(Felder As Object, Where As String) As Object

      Static asParamNamen() As String = {"Felder", "Where"}
      Try
         FelderLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "FelderLesen", asParamNamen,
                                       Felder, Where)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Same argument shape as FelderLesen, sent under the remote name RecordSetLesen.
   ''' </summary>
   Public Function RecordSetLesen(Felder As Object, Where As String) As Object

      Static asParamNamen() As String = {"Felder", "Where"}
      Try
         RecordSetLesen = ClntOrbHelper.fnv_vvvs(Me.CheckRef, "RecordSetLesen", asParamNamen,
                                       Felder, Where)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Both Get and Set go to the remote side each time and nothing is cached, so a read right after
   ''' a write returns whatever the remote side reports.
   ''' </summary>
   Public Property AbsolutePosition As Integer
      Get
         Static asParamNamen() As String = {}
         Try
            AbsolutePosition = ClntOrbHelper.fnl_(Me.CheckRef, "get_AbsolutePosition", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
      Set(value As Integer)
         Static asParamNamen() As String = {"value"}
         Try
            Call ClntOrbHelper.prc_vl(Me.CheckRef, "put_AbsolutePosition", asParamNamen, value)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Set
   End Property

   ''' <summary>
   ''' Evaluated remotely on every read. A loop such as Do Until EOF ... MoveNext therefore makes
   ''' two remote calls per row.
   ''' </summary>
   Public ReadOnly Property EOF As Boolean
      Get
         Static asParamNamen() As String = {}
         Try
            EOF = ClntOrbHelper.fnb_(Me.CheckRef, "get_EOF", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' Remote read through fnl_ on every access, returning an Integer.
   ''' </summary>
   Public ReadOnly Property RowCount As Integer
      Get
         Static asParamNamen() As String = {}
         Try
            RowCount = ClntOrbHelper.fnl_(Me.CheckRef, "get_RowCount", asParamNamen)
         Catch exc As PCSVBException
            Throw New COMException(exc.p_description, &H800A0000 + exc.number)
         End Try
      End Get
   End Property

   ''' <summary>
   ''' A remote call that returns an Integer through fnl_. It takes no arguments.
   ''' </summary>
   Public Function NummerZiehen() As Integer

      Static asParamNamen() As String = {}
      Try
         NummerZiehen = ClntOrbHelper.fnl_(Me.CheckRef, "NummerZiehen", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Function

   ''' <summary>
   ''' Argument-less remote call. The Edit, AddNew, Update and Delete sequencing is applied on the
   ''' remote side, not here.
   ''' </summary>
   Public Sub Edit()

      Static asParamNamen() As String = {}
      Try
         Call ClntOrbHelper.prc_(Me.CheckRef, "Edit", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' nNummer is optional. When it is omitted, Nothing is sent through prc_vv.
   ''' </summary>
   Public Overloads Sub AddNew(Optional nNummer As Object = Nothing)

      Static asParamNamen() As String = {"nNummer"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "AddNew", asParamNamen,
                                   nNummer)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Argument-less remote Update. Any pending changes it acts on live behind CheckRef, not in this
   ''' class.
   ''' </summary>
   Public Overloads Sub Update()

      Static asParamNamen() As String = {}
      Try
         Call ClntOrbHelper.prc_(Me.CheckRef, "Update", asParamNamen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Nummer is optional and passed by value, so nothing is written back to the caller.
   ''' </summary>
   Public Overloads Sub Delete(Optional Nummer As Object = Nothing)

      Static asParamNamen() As String = {"Nummer"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "Delete", asParamNamen,
                                   Nummer)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' nZeilen goes out as an Integer together with the optional KennungLesen, using the prc_vlvv
   ''' shape.
   ''' </summary>
   Public Overloads Sub Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing)

      Static asParamNamen() As String = {"nZeilen", "KennungLesen"}
      Try
         Call ClntOrbHelper.prc_vlvv(Me.CheckRef, "Move", asParamNamen,
                                     nZeilen,
                                     KennungLesen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' MoveFirst, MoveLast, MoveNext and MovePrevious share one shape: a single optional
   ''' KennungLesen sent through prc_vv. They differ only in the remote operation name.
   ''' </summary>
   Public Overloads Sub MoveFirst(Optional KennungLesen As Object = Nothing)

      Static asParamNamen() As String = {"KennungLesen"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveFirst", asParamNamen,
                                   KennungLesen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Same one-argument shape, under the remote name MoveLast.
   ''' </summary>
   Public Overloads Sub MoveLast(Optional KennungLesen As Object = Nothing)

      Static asParamNamen() As String = {"KennungLesen"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveLast", asParamNamen,
                                   KennungLesen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Same one-argument shape, under the remote name MoveNext.
   ''' </summary>
   Public Overloads Sub MoveNext(Optional KennungLesen As Object = Nothing)

      Static asParamNamen() As String = {"KennungLesen"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "MoveNext", asParamNamen,
                                   KennungLesen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Same one-argument shape, under the remote name MovePrevious.
   ''' </summary>
   Public Overloads Sub MovePrevious(Optional KennungLesen As Object = Nothing)

      Static asParamNamen() As String = {"KennungLesen"}
      Try
         Call ClntOrbHelper.prc_vv(Me.CheckRef, "MovePrevious", asParamNamen,
                                   KennungLesen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Sends a single Integer through prc_vl, the same helper the AbsolutePosition setter uses.
   ''' </summary>
   Public Overloads Sub Requery(nZeilen As Integer)

      Static asParamNamen() As String = {"nZeilen"}
      Try
         Call ClntOrbHelper.prc_vl(Me.CheckRef, "Requery", asParamNamen,
                                   nZeilen)
      Catch exc As PCSVBException
         Throw New COMException(exc.p_description, &H800A0000 + exc.number)
      End Try

   End Sub

   ''' <summary>
   ''' Passes straight through to IXRORIOObject in both directions. The private
   ''' IICD10Codes_StringRef member at the end routes here.
   ''' </summary>
   Public Overrides Property StringRef() As String
      Get
         Return MyBase.StringRef
      End Get
      Set
         MyBase.StringRef = Value
      End Set
   End Property

   ''' <summary>
   ''' Passes straight through to IXRORIOObject. IICD10Codes_NoDestroy reaches the base through this
   ''' property.
   ''' </summary>
   Public Overrides Property NoDestroy As Boolean
      Get
         Return MyBase.NoDestroy
      End Get
      Set
         MyBase.NoDestroy = Value
      End Set
   End Property


   ''' <summary>
   ''' A .NET-only holder for the nineteen fields, hidden from COM. The field order matches the
   ''' parameter order of ICD10_CodesLesen and ICD10_CodesSchreiben, and also the vr indices in
   ''' RecordLesen.
   ''' </summary>
   <Serializable>
   <ComVisible(False)>
   Public Structure Record
      Public Nummer As Object
      Public Ebene As Object
      Public Ort As Object
      Public Art As Object
      Public VierSt As Object
      Public KapNr As Object
      Public GrVon As Object
      Public Code As Object
      Public NormCode As Object
      Public CodeOhnePunkt As Object
      Public Titel As Object
      Public Grundleiden As Object
      Public MortL1Code As Object
      Public MortL2Code As Object
      Public MortL3Code As Object
      Public MortL4Code As Object
      Public MorbLCode As Object
      Public SexCode As Object
      Public SexFehlerTyp As Object
   End Structure

   ''' <summary>
   ''' Hidden from COM because it returns Record, which is itself not COM-visible. It builds a
   ''' Record from a single ICD10_CodesLesen call.
   ''' </summary>
   <ComVisible(False)>
   Public Function RecordLesen() As ICD10Codes.Record
      Dim r As New ICD10Codes.Record()
      ' Dim vr(18) gives indices 0 to 18, which is nineteen slots, one per ByRef parameter. Each
      ' slot starts as Nothing.
      Dim vr(18) As Object
      ' Array elements are passed ByRef, so whatever the read stores lands directly in vr, to be
      ' copied out below.
      ICD10_CodesLesen(
         vr(0),
         vr(1),
         vr(2),
         vr(3),
         vr(4),
         vr(5),
         vr(6),
         vr(7),
         vr(8),
         vr(9),
         vr(10),
         vr(11),
         vr(12),
         vr(13),
         vr(14),
         vr(15),
         vr(16),
         vr(17),
         vr(18)
         )
      ' Copies back by index, from vr(0) for Nummer up to vr(18) for SexFehlerTyp. A new field
      ' would need a slot in the Dim, in the call above and here.
      r.Nummer = vr(0)
      r.Ebene = vr(1)
      r.Ort = vr(2)
      r.Art = vr(3)
      r.VierSt = vr(4)
      r.KapNr = vr(5)
      r.GrVon = vr(6)
      r.Code = vr(7)
      r.NormCode = vr(8)
      r.CodeOhnePunkt = vr(9)
      r.Titel = vr(10)
      r.Grundleiden = vr(11)
      r.MortL1Code = vr(12)
      r.MortL2Code = vr(13)
      r.MortL3Code = vr(14)
      r.MortL4Code = vr(15)
      r.MorbLCode = vr(16)
      r.SexCode = vr(17)
      r.SexFehlerTyp = vr(18)
      Return r
   End Function

   ''' <summary>
   ''' r arrives as a copy of the caller's structure, because Record is a value type passed ByVal.
   ''' </summary>
   <ComVisible(False)>
   Public Sub RecordSchreiben(r As ICD10Codes.Record)
      ' Nummer is the only ByRef parameter of ICD10_CodesSchreiben. It goes through the local p0,
      ' so anything written back to it stays in p0 and reaches neither r nor the caller.
      Dim p0 As Object = r.Nummer
      ICD10_CodesSchreiben(
         p0,
         r.Ebene,
         r.Ort,
         r.Art,
         r.VierSt,
         r.KapNr,
         r.GrVon,
         r.Code,
         r.NormCode,
         r.CodeOhnePunkt,
         r.Titel,
         r.Grundleiden,
         r.MortL1Code,
         r.MortL2Code,
         r.MortL3Code,
         r.MortL4Code,
         r.MorbLCode,
         r.SexCode,
         r.SexFehlerTyp
         )
   End Sub

   ''' <summary>
   ''' Private explicit implementations begin here. Each IICD10Codes member calls the public member
   ''' of the same meaning, so COM calls and direct .NET calls run the same forwarding code and the
   ''' same error mapping.
   ''' </summary>
   Private Function IICD10Codes_Export(Optional isStruktur As Object = Nothing) As Object Implements IICD10Codes.Export
      Return Export(isStruktur)
   End Function

   ''' <summary>
   ''' Passes both arguments on, including an omitted vDummy as Nothing.
   ''' </summary>
   Private Sub IICD10Codes_Import(vVorgabe As Object, Optional vDummy As Object = Nothing) Implements IICD10Codes.Import
      Call Import(vVorgabe, vDummy)
   End Sub

   Private Function IICD10Codes_ObjektLeseFelder() As Object Implements IICD10Codes.ObjektLeseFelder
      Return ObjektLeseFelder()
   End Function

   Private Function IICD10Codes_ObjektSchreibFelder() As Object Implements IICD10Codes.ObjektSchreibFelder
      Return ObjektSchreibFelder()
   End Function

   Private Function IICD10Codes_ObjektIdentifikationsFelder() As Object Implements IICD10Codes.ObjektIdentifikationsFelder
      Return ObjektIdentifikationsFelder()
   End Function

   Private ReadOnly Property IICD10Codes_Nummer As Integer Implements IICD10Codes.Nummer
      Get
         Return Nummer
      End Get
   End Property

   ''' <summary>
   ''' The interface names this member Item. It maps to the default Feld property, so indexing
   ''' through the interface reads and writes the same fields.
   ''' </summary>
   Private Property IICD10Codes_Feld(sFeldName As String) As Object Implements IICD10Codes.Item
      Get
         Return Feld(sFeldName)
      End Get
      Set(value As Object)
         Feld(sFeldName) = value
      End Set
   End Property

   Private ReadOnly Property IICD10Codes_ObjektKennung As Object Implements IICD10Codes.ObjektKennung
      Get
         Return ObjektKennung
      End Get
   End Property

   Private ReadOnly Property IICD10Codes_ObjektEintrag As String Implements IICD10Codes.ObjektEintrag
      Get
         Return ObjektEintrag
      End Get
   End Property

   Private ReadOnly Property IICD10Codes_ObjektKriterien As Object Implements IICD10Codes.ObjektKriterien
      Get
         Return ObjektKriterien
      End Get
   End Property

   Private Function IICD10Codes_RecordSetAusgabe(Optional sFelder As Object = Nothing) As Object Implements IICD10Codes.RecordSetAusgabe
      Return RecordSetAusgabe(sFelder)
   End Function

   Private Sub IICD10Codes_OpenObject(sSessionId As String) Implements IICD10Codes.OpenObject
      Call OpenObject(sSessionId)
   End Sub

   Private Sub IICD10Codes_CloseObject() Implements IICD10Codes.CloseObject
      Call CloseObject()
   End Sub

   Private Sub IICD10Codes_OpenRecordSet(Optional sWhere As Object = Nothing, Optional sSortedBy As Object = Nothing, Optional bNoReadFirst As Object = Nothing) Implements IICD10Codes.OpenRecordSet
      Call OpenRecordSet(sWhere, sSortedBy, bNoReadFirst)
   End Sub

   Private Sub IICD10Codes_CloseRecordSet() Implements IICD10Codes.CloseRecordSet
      Call CloseRecordSet()
   End Sub

   ''' <summary>
   ''' Both accessors pass sFelder on unchanged to the public RecordSet property.
   ''' </summary>
   Private Property IICD10Codes_RecordSet(sFelder As Object) As Object Implements IICD10Codes.RecordSet
      Set(value As Object)
         RecordSet(sFelder) = value
      End Set
      Get
         Return RecordSet(sFelder)
      End Get
   End Property

   Private Function IICD10Codes_Objekt(Optional sFelder As Object = Nothing) As Object Implements IICD10Codes.Objekt
      Return Objekt(sFelder)
   End Function

   Private ReadOnly Property IICD10Codes_Liste As Object Implements IICD10Codes.Liste
      Get
         Return Liste
      End Get
   End Property

   ''' <summary>
   ''' Passes its own ByRef Feld on, so a string written back by the remote call reaches the
   ''' interface caller as well.
   ''' </summary>
   Private Function IICD10Codes_FeldLesen(ByRef Feld As String, Where As String) As Object Implements IICD10Codes.FeldLesen
      Return FeldLesen(Feld, Where)
   End Function

   Private Function IICD10Codes_FelderLesen(Felder As Object, Where As String) As Object Implements IICD10Codes.FelderLesen
      Return FelderLesen(Felder, Where)
   End Function

   Private Function IICD10Codes_RecordSetLesen(Felder As Object, Where As String) As Object Implements IICD10Codes.RecordSetLesen
      Return RecordSetLesen(Felder, Where)
   End Function

   Private Property IICD10Codes_AbsolutePosition As Integer Implements IICD10Codes.AbsolutePosition
      Get
         Return AbsolutePosition
      End Get
      Set(value As Integer)
         AbsolutePosition = value
      End Set
   End Property

   Private ReadOnly Property IICD10Codes_EOF As Boolean Implements IICD10Codes.EOF
      Get
         Return EOF
      End Get
   End Property

   Private ReadOnly Property IICD10Codes_RowCount As Integer Implements IICD10Codes.RowCount
      Get
         Return RowCount
      End Get
   End Property

   Private Function IICD10Codes_NummerZiehen() As Integer Implements IICD10Codes.NummerZiehen
      Return NummerZiehen()
   End Function

   Private Sub IICD10Codes_Edit() Implements IICD10Codes.Edit
      Call Edit()
   End Sub

   Private Sub IICD10Codes_AddNew(Optional nNummer As Object = Nothing) Implements IICD10Codes.AddNew
      Call AddNew(nNummer)
   End Sub

   Private Sub IICD10Codes_Update() Implements IICD10Codes.Update
      Call Update()
   End Sub

   Private Sub IICD10Codes_Delete(Optional Nummer As Object = Nothing) Implements IICD10Codes.Delete
      Call Delete(Nummer)
   End Sub

   ''' <summary>
   ''' Forwards the Integer nZeilen and the optional KennungLesen unchanged.
   ''' </summary>
   Private Sub IICD10Codes_Move(nZeilen As Integer, Optional KennungLesen As Object = Nothing) Implements IICD10Codes.Move
      Call Move(nZeilen, KennungLesen)
   End Sub

   Private Sub IICD10Codes_MoveFirst(Optional KennungLesen As Object = Nothing) Implements IICD10Codes.MoveFirst
      Call MoveFirst(KennungLesen)
   End Sub

   Private Sub IICD10Codes_MoveLast(Optional KennungLesen As Object = Nothing) Implements IICD10Codes.MoveLast
      Call MoveLast(KennungLesen)
   End Sub

   Private Sub IICD10Codes_MoveNext(Optional KennungLesen As Object = Nothing) Implements IICD10Codes.MoveNext
      Call MoveNext(KennungLesen)
   End Sub

   Private Sub IICD10Codes_MovePrevious(Optional KennungLesen As Object = Nothing) Implements IICD10Codes.MovePrevious
      Call MovePrevious(KennungLesen)
   End Sub

   ''' <summary>
   ''' Forwards the Integer unchanged to the public Requery method.
   ''' </summary>
   Private Sub IICD10Codes_Requery(nZeilen As Integer) Implements IICD10Codes.Requery
      Call Requery(nZeilen)
   End Sub

   ''' <summary>
   ''' Routes to the overridable StringRef property, which in turn reads and writes IXRORIOObject's
   ''' value.
   ''' </summary>
   Private Property IICD10Codes_StringRef As String Implements IICD10Codes.StringRef
      Get
         Return StringRef
      End Get
      Set
         StringRef = Value
      End Set
   End Property

   ''' <summary>
   ''' Routes to the overridable NoDestroy property, which passes through to IXRORIOObject.
   ''' </summary>
   Private Property IICD10Codes_NoDestroy As Boolean Implements IICD10Codes.NoDestroy
      Get
         Return NoDestroy
      End Get
      Set
         NoDestroy = Value
      End Set
   End Property

End Class
