' Exposes one COM-visible record object whose public members each forward to helpers inherited
' from PCSObject. Every wrapper passes the same four kinds of input to a helper: CheckRef, a
' member name string, a static array of parameter names, and the caller's arguments. Any
' PcsVbException from a helper is rethrown as a COMException that keeps the exception's
' description and offsets its number. The wrapper keeps no record state of its own; reads, writes,
' record-set navigation and session handling all go through those helpers. For .NET callers, the
' Record structure with RecordLesen and RecordSchreiben bundles the field-by-field read and write
' calls into a single value.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None, COM clients see no generated class interface, only IBSTGruppe as
''' the default interface. Keep the Guid and ProgId fixed, because registered clients locate the
''' class by these values.
''' </summary>
<ComVisible(True)> _
<Guid("032568FD-46E4-5BD1-B9D8-292642825539")> _
<ProgId("PriteRia.BSTGruppe")> _
<ComDefaultInterface(GetType(IBSTGruppe))> _
<ClassInterface(ClassInterfaceType.None)> _
Public NotInheritable Class BSTGruppe
  Inherits PCSObject
  Implements IBSTGruppe

  ''' <summary>
  ''' getId returns this string unchanged; it is separate from the shorter name that ClassName
  ''' returns.
  ''' </summary>
  Private Const sTypeId As String = "IDL:PCS/BSTGruppe:1.0"
  Private Const _sClassName = "BSTGruppe"

  ''' <summary>
  ''' Overrides the base so that callers of getId on a PCSObject reference receive this type's
  ''' identifier.
  ''' </summary>
  Public Overrides Function getId() As String
    Return sTypeId
  End Function

  ''' <summary>
  ''' Supplies the class name to the base class, which can read it through this protected override.
  ''' </summary>
  Protected Overrides ReadOnly Property ClassName() As String
    Get
      Return _sClassName
    End Get
  End Property

  ''' <summary>
  ''' When the caller leaves out isStruktur, the helper receives Nothing for it.
  ''' </summary>
  Public Function Export(Optional ByVal isStruktur As Object = Nothing) As Object Implements IBSTGruppe.Export
    ' A Static local in an instance method is created once per instance and reused on later calls,
    ' so the name array is not rebuilt each time. Its entries follow the order of the arguments
    ' passed after it.
    Static saParamErr() As String = {"isStruktur"}
    Try
      ' The helper's result becomes the function's return value; on an exception, no value is
      ' assigned.
      Export = fnv_vv(CheckRef, "Export", saParamErr,  _
                                                  isStruktur)
    Catch ex As PcsVbException
      ' The COM error code is the exception's number added to a fixed base. For example, ex.Number
      ' = 5 gives -2146828288 + 5 = -2146828283. Exceptions of any other type are not caught here
      ' and pass through unchanged.
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function


  ''' <summary>
  ''' The helper receives the name "_Import", with a leading underscore, rather than the .NET method
  ''' name. The name array lists both parameters, including vDummy, in argument order.
  ''' </summary>
  Public Sub Import(ByVal vVorgabe As Object, Optional ByVal vDummy As Object = Nothing) Implements IBSTGruppe.Import
    Static saParamErr() As String = {"vVorgabe", "vDummy"}
    Try
      prc_vvvv(CheckRef, "_Import", saParamErr,  _
                                  vVorgabe,  _
                                  vDummy)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub
  
  Public Function ObjektLeseFelder() As Object Implements IBSTGruppe.ObjektLeseFelder
    ' An upper bound of -1 creates an empty array, so methods without parameters still pass a
    ' names array, just one with no entries.
    Static saParamErr(-1) As String
    Try
      ' The member name string, not the .NET method name, is what reaches the helper. Renaming the
      ' method leaves the call unchanged, but editing the string changes what is requested.
      ObjektLeseFelder = fnv_(CheckRef, "ObjektLeseFelder", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  Public Function ObjektSchreibFelder() As Object Implements IBSTGruppe.ObjektSchreibFelder
    Static saParamErr(-1) As String
    Try
      ' Same pattern as the reader above, differing only in the name string passed.
      ObjektSchreibFelder = fnv_(CheckRef, "ObjektSchreibFelder", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  Public Function ObjektIdentifikationsFelder() As Object Implements IBSTGruppe.ObjektIdentifikationsFelder
    Static saParamErr(-1) As String
    Try
      ' This call returns an Object, so callers must cast or late-bind the result themselves.
      ObjektIdentifikationsFelder = fnv_(CheckRef, "ObjektIdentifikationsFelder", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' Declared Overloads and missing from the Implements list, so COM clients reach it only by late
  ''' binding, not through IBSTGruppe. All sixteen parameters are ByRef, which lets values placed in
  ''' them reach the caller's variables.
  ''' </summary>
  Public Overloads Sub BeauftragteStelleGruppeLesen(Optional ByRef Nummer As Object = Nothing _
                                                              , Optional ByRef IK As Object = Nothing _
                                                              , Optional ByRef Name As Object = Nothing _
                                                              , Optional ByRef Straße As Object = Nothing _
                                                              , Optional ByRef PLZ As Object = Nothing _
                                                              , Optional ByRef Ort As Object = Nothing _
                                                              , Optional ByRef Telefon As Object = Nothing _
                                                              , Optional ByRef Hinweis As Object = Nothing _
                                                              , Optional ByRef AnsprechPartner As Object = Nothing _
                                                              , Optional ByRef AnsprechpartnerDirektruf As Object = Nothing _
                                                              , Optional ByRef AnsprechpartnerTelefon As Object = Nothing _
                                                              , Optional ByRef AnsprechpartnerFax As Object = Nothing _
                                                              , Optional ByRef AnsprechpartnerVertreter As Object = Nothing _
                                                              , Optional ByRef Bindungen As Object = Nothing _
                                                              , Optional ByRef InhausPartner As Object = Nothing _
                                                              , Optional ByRef KommunikationsPartner As Object = Nothing _
                                                              )
    ' Sixteen names in the same order as the sixteen arguments below. When adding or moving a
    ' field, change this array and the argument list together.
    Static saParamErr() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter", "Bindungen", "InhausPartner", "KommunikationsPartner"}
    Try
      ' The arguments are passed straight through in declaration order. RecordLesen relies on
      ' exactly this order when it hands over the fields of its structure.
      prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef, "BeauftragteStelleGruppeLesen", saParamErr,  _
                                                                                Nummer,  _
                                                                                IK,  _
                                                                                Name,  _
                                                                                Straße,  _
                                                                                PLZ,  _
                                                                                Ort,  _
                                                                                Telefon,  _
                                                                                Hinweis,  _
                                                                                AnsprechPartner,  _
                                                                                AnsprechpartnerDirektruf,  _
                                                                                AnsprechpartnerTelefon,  _
                                                                                AnsprechpartnerFax,  _
                                                                                AnsprechpartnerVertreter,  _
                                                                                Bindungen,  _
                                                                                InhausPartner,  _
                                                                                KommunikationsPartner)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Takes four optional ByRef slots, two paired time and user values, and passes them on in the
  ''' same order as the names array.
  ''' </summary>
  Public Sub ModifikationsNachweisLesen(Optional ByRef ZeitHinzugefügt As Object = Nothing _
                                                    , Optional ByRef BenutzerHinzugefügt As Object = Nothing _
                                                    , Optional ByRef ZeitModifiziert As Object = Nothing _
                                                    , Optional ByRef BenutzerModifiziert As Object = Nothing _
                                                    ) Implements IBSTGruppe.ModifikationsNachweisLesen
    Static saParamErr() As String = {"ZeitHinzugefügt", "BenutzerHinzugefügt", "ZeitModifiziert", "BenutzerModifiziert"}
    Try
      prc_rvrvrvrv(CheckRef, "ModifikationsNachweisLesen", saParamErr,  _
                                                      ZeitHinzugefügt,  _
                                                      BenutzerHinzugefügt,  _
                                                      ZeitModifiziert,  _
                                                      BenutzerModifiziert)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Only Nummer is ByRef, so this is the one argument through which a value can come back to the
  ''' caller. The other twelve are ByVal. Bindungen, InhausPartner and KommunikationsPartner, which
  ''' the reader returns, are not part of this signature.
  ''' </summary>
  Public Overloads Sub BeauftragteStelleGruppeSchreiben(Optional ByRef Nummer As Object = Nothing _
                                                                , Optional ByVal IK As Object = Nothing _
                                                                , Optional ByVal Name As Object = Nothing _
                                                                , Optional ByVal Straße As Object = Nothing _
                                                                , Optional ByVal PLZ As Object = Nothing _
                                                                , Optional ByVal Ort As Object = Nothing _
                                                                , Optional ByVal Telefon As Object = Nothing _
                                                                , Optional ByVal Hinweis As Object = Nothing _
                                                                , Optional ByVal AnsprechPartner As Object = Nothing _
                                                                , Optional ByVal AnsprechpartnerDirektruf As Object = Nothing _
                                                                , Optional ByVal AnsprechpartnerTelefon As Object = Nothing _
                                                                , Optional ByVal AnsprechpartnerFax As Object = Nothing _
                                                                , Optional ByVal AnsprechpartnerVertreter As Object = Nothing _
                                                                )
    ' Thirteen names, matching the thirteen arguments passed below.
    Static saParamErr() As String = {"Nummer", "IK", "Name", "Straße", "PLZ", "Ort", "Telefon", "Hinweis", "AnsprechPartner", "AnsprechpartnerDirektruf", "AnsprechpartnerTelefon", "AnsprechpartnerFax", "AnsprechpartnerVertreter"}
    Try
      ' Omitted optional arguments reach the helper as Nothing, so a caller can supply just the
      ' fields it has.
      prc_rvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef, "BeauftragteStelleGruppeSchreiben", saParamErr,  _
                                                                              Nummer,  _
                                                                              IK,  _
                                                                              Name,  _
                                                                              Straße,  _
                                                                              PLZ,  _
                                                                              Ort,  _
                                                                              Telefon,  _
                                                                              Hinweis,  _
                                                                              AnsprechPartner,  _
                                                                              AnsprechpartnerDirektruf,  _
                                                                              AnsprechpartnerTelefon,  _
                                                                              AnsprechpartnerFax,  _
                                                                              AnsprechpartnerVertreter)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The helper's result is assigned to an Integer. A value that does not fit raises an overflow at
  ''' this assignment rather than inside the helper.
  ''' </summary>
  Public ReadOnly Property Nummer() As Integer Implements IBSTGruppe.Nummer
    Get
      Static saParamErr(-1) As String
      Try
        ' The read-only property is requested under the helper name "get_Nummer".
        Nummer = fnl_(CheckRef, "get_Nummer", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' As the Default property, it lets VB callers write obj("Feldname") in place of
  ''' obj.Feld("Feldname"). The field name goes to the helper as a String.
  ''' </summary>
  Default Public Overloads Property Feld(ByVal sFeldName As String) As Object Implements IBSTGruppe.Feld
    Get
      Static saParamErr() As String = {"sFeldName"}
      Try
        ' Get and Set keep separate Static name arrays, because the setter also reports the value
        ' argument.
        Feld = fnv_vs(CheckRef, "get_Feld", saParamErr, _
                                      sFeldName)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
    Set(ByVal value As Object)
      Static saParamErr() As String = {"sFeldName", "value"}
      Try
        ' Passes the field name first and the value second, matching the order in the setter's
        ' names array.
        prc_vsvv(CheckRef, "put_Feld", saParamErr, _
                                    sFeldName, _
                                    value)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Set
  End Property

  
  ''' <summary>
  ''' Returns whatever Object the helper supplies, without conversion.
  ''' </summary>
  Public ReadOnly Property ObjektKennung() As Object Implements IBSTGruppe.ObjektKennung
    Get
      Static saParamErr(-1) As String
      Try
        ObjektKennung = fnv_(CheckRef, "get_ObjektKennung", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' Unlike the neighbouring properties, this one is typed String, so the result is assigned to a
  ''' String.
  ''' </summary>
  Public ReadOnly Property ObjektEintrag() As String Implements IBSTGruppe.ObjektEintrag
    Get
      Static saParamErr(-1) As String
      Try
        ObjektEintrag = fns_(CheckRef, "get_ObjektEintrag", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' Same read-only shape as ObjektKennung, requested as "get_ObjektKriterien".
  ''' </summary>
  Public ReadOnly Property ObjektKriterien() As Object Implements IBSTGruppe.ObjektKriterien
    Get
      Static saParamErr(-1) As String
      Try
        ObjektKriterien = fnv_(CheckRef, "get_ObjektKriterien", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' sFelder is optional. Leaving it out sends Nothing, and how the output is shaped then is left
  ''' to the helper.
  ''' </summary>
  Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements IBSTGruppe.RecordSetAusgabe
    Static saParamErr() As String = {"sFelder"}
    Try
      RecordSetAusgabe = fnv_vv(CheckRef, "RecordSetAusgabe", saParamErr,  _
                                                        sFelder)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' The helper name spells ü as "ue". Keep that spelling if the string is edited, because it
  ''' differs from the .NET method name.
  ''' </summary>
  Public Sub SchlüsselAbholen() Implements IBSTGruppe.SchlüsselAbholen
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "SchluesselAbholen", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Takes no arguments and returns nothing, and the helper name again uses "ue" for ü.
  ''' </summary>
  Public Sub SchlüsselBeantragen() Implements IBSTGruppe.SchlüsselBeantragen
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "SchluesselBeantragen", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The helper name turns both umlauts into "ue" and "Ue".
  ''' </summary>
  Public Sub CoCoNetSchlüsselÜbernehmen() Implements IBSTGruppe.CoCoNetSchlüsselÜbernehmen
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "CoCoNetSchluesselUebernehmen", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The array is taken ByRef and handed to the helper in the same form, so nothing is copied or
  ''' checked here.
  ''' </summary>
  Public Sub ZertifikatSchlüsselAusDateiEinlesen(ByRef vDateiInhalt As System.Array) Implements IBSTGruppe.ZertifikatSchlüsselAusDateiEinlesen
    Static saParamErr() As String = {"vDateiInhalt"}
    Try
      ' The helper name uses "ue" where the .NET name has ü.
      prc_ray(CheckRef, "ZertifikatSchluesselAusDateiEinlesen", saParamErr,  _
                                                          vDateiInhalt)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The session identifier is forwarded as a String, and its content is not checked in this
  ''' wrapper.
  ''' </summary>
  Public Sub OpenObject(ByVal sSessionId As String) Implements IBSTGruppe.OpenObject
    Static saParamErr() As String = {"sSessionId"}
    Try
      prc_vs(CheckRef, "OpenObject", saParamErr,  _
                                  sSessionId)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub
  
  ''' <summary>
  ''' Takes no parameters. It is the counterpart that releases what OpenObject set up, again through
  ''' the helper.
  ''' </summary>
  Public Sub CloseObject() Implements IBSTGruppe.CloseObject
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "CloseObject", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Each of the three optional arguments defaults to Nothing. A call with none of them sends
  ''' Nothing three times, and the names array still lists all three.
  ''' </summary>
  Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing, Optional ByVal sSortedBy As Object = Nothing, Optional ByVal bNoReadFirst As Object = Nothing) Implements IBSTGruppe.OpenRecordSet
    Static saParamErr() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
    Try
      prc_vvvvvv(CheckRef, "OpenRecordSet", saParamErr,  _
                                        sWhere,  _
                                        sSortedBy,  _
                                        bNoReadFirst)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Closes through the helper under the name "CloseRecordSet", with no arguments.
  ''' </summary>
  Public Sub CloseRecordSet() Implements IBSTGruppe.CloseRecordSet
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "CloseRecordSet", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The getter of a parameterised RecordSet is written out as a plain function, and IBSTGruppe
  ''' maps its get_RecordSet member to it.
  ''' </summary>
  Public Function get_RecordSet(ByVal sFelder As Object) As Object Implements IBSTGruppe.get_RecordSet
    Static saParamErr() As String = {"sFelder"}
    Try
      get_RecordSet = fnv_vv(CheckRef, "get_RecordSet", saParamErr,  _
                                              sFelder)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  ''' <summary>
  ''' The .NET name starts with set_, but the helper receives "put_RecordSet", the same prefix the
  ''' Feld setter uses.
  ''' </summary>
  Public Sub set_RecordSet(ByVal sFelder As Object, ByVal value As Object) Implements IBSTGruppe.set_RecordSet
    Static saParamErr() As String = {"sFelder", "value"}
    Try
      prc_vvvv(CheckRef, "put_RecordSet", saParamErr,  _
                                    sFelder,  _
                                    value)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Its shape matches RecordSetAusgabe: an optional field selection that defaults to Nothing and
  ''' an Object result.
  ''' </summary>
  Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements IBSTGruppe.Objekt
    Static saParamErr() As String = {"sFelder"}
    Try
      Objekt = fnv_vv(CheckRef, "Objekt", saParamErr,  _
                                    sFelder)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' The list comes back as a plain Object, and its shape is set by the helper.
  ''' </summary>
  Public ReadOnly Property Liste() As Object Implements IBSTGruppe.Liste
    Get
      Static saParamErr(-1) As String
      Try
        Liste = fnv_(CheckRef, "get_Liste", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' Feld is ByRef, so the caller's String variable is handed on, while Where is passed by value.
  ''' Both go to the helper in that order.
  ''' </summary>
  Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements IBSTGruppe.FeldLesen
    Static saParamErr() As String = {"Feld", "Where"}
    Try
      FeldLesen = fnv_rsvs(CheckRef, "FeldLesen", saParamErr,  _
                                                        Feld,  _
                                                        Where)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' FelderLesen and RecordSetLesen below use the same helper and the same argument layout; only
  ''' the member name string differs.
  ''' </summary>
  Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBSTGruppe.FelderLesen
    Static saParamErr() As String = {"Felder", "Where"}
    Try
      FelderLesen = fnv_vvvs(CheckRef, "FelderLesen", saParamErr,  _
                                                          Felder,  _
                                                          Where)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' Takes a field selection and a Where string and returns an Object, forwarded under the name
  ''' "RecordSetLesen".
  ''' </summary>
  Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements IBSTGruppe.RecordSetLesen
    Static saParamErr() As String = {"Felder", "Where"}
    Try
      RecordSetLesen = fnv_vvvs(CheckRef, "RecordSetLesen", saParamErr,  _
                                                          Felder,  _
                                                          Where)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' Both accessors go to the helper, "get_AbsolutePosition" for reading and "put_AbsolutePosition"
  ''' for writing, and nothing is cached. A write followed by a read therefore returns whatever the
  ''' helper then reports.
  ''' </summary>
  Public Property AbsolutePosition() As Integer Implements IBSTGruppe.AbsolutePosition
    Get
      Static saParamErr(-1) As String
      Try
        AbsolutePosition = fnl_(CheckRef, "get_AbsolutePosition", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
    Set(ByVal value As Integer)
      Static saParamErr() As String = {"value"}
      Try
        ' The Integer value is handed on directly, and no range check happens here.
        prc_vl(CheckRef, "put_AbsolutePosition", saParamErr, _
                                            value)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Set
  End Property

  
  ''' <summary>
  ''' EOF is typed Boolean, so the helper's result is assigned to a Boolean.
  ''' </summary>
  Public ReadOnly Property EOF() As Boolean Implements IBSTGruppe.EOF
    Get
      Static saParamErr(-1) As String
      Try
        EOF = fnb_(CheckRef, "get_EOF", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' The row count is read fresh from the helper on every access, not stored here.
  ''' </summary>
  Public ReadOnly Property RowCount() As Integer Implements IBSTGruppe.RowCount
    Get
      Static saParamErr(-1) As String
      Try
        RowCount = fnl_(CheckRef, "get_RowCount", saParamErr)
      Catch ex As PcsVbException
        Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
      End Try
    End Get
  End Property

  
  ''' <summary>
  ''' Returns an Integer from the helper without storing it. Callers that need it again must keep it
  ''' themselves.
  ''' </summary>
  Public Function NummerZiehen() As Integer Implements IBSTGruppe.NummerZiehen
    Static saParamErr(-1) As String
    Try
      NummerZiehen = fnl_(CheckRef, "NummerZiehen", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Function

  
  ''' <summary>
  ''' Edit, AddNew, Update and Delete keep no local state, so any order these calls depend on is
  ''' enforced by the helper, not here.
  ''' </summary>
  Public Sub Edit() Implements IBSTGruppe.Edit
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "Edit", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' nNummer is optional. Leaving it out sends Nothing to the helper instead of a number.
  ''' </summary>
  Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements IBSTGruppe.AddNew
    Static saParamErr() As String = {"nNummer"}
    Try
      prc_vv(CheckRef, "AddNew", saParamErr,  _
                              nNummer)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Update has no arguments, so it works on whatever state earlier calls left behind through the
  ''' helper.
  ''' </summary>
  Public Sub Update() Implements IBSTGruppe.Update
    Static saParamErr(-1) As String
    Try
      prc_(CheckRef, "Update", saParamErr)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' Nummer is optional here, and Nothing is forwarded when the caller leaves it out.
  ''' </summary>
  Public Sub Delete(Optional ByVal Nummer As Object = Nothing) Implements IBSTGruppe.Delete
    Static saParamErr() As String = {"Nummer"}
    Try
      prc_vv(CheckRef, "Delete", saParamErr,  _
                              Nummer)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' nZeilen is a required Integer, and its sign and size are passed on unchecked. KennungLesen is
  ''' optional.
  ''' </summary>
  Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements IBSTGruppe.Move
    Static saParamErr() As String = {"nZeilen", "KennungLesen"}
    Try
      ' The names array lists nZeilen before KennungLesen, the same order as the arguments passed.
      prc_vlvv(CheckRef, "Move", saParamErr, _
                              nZeilen, _
                              KennungLesen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' MoveFirst, MoveLast, MoveNext and MovePrevious are identical apart from their member name
  ''' strings, and each forwards only the optional KennungLesen.
  ''' </summary>
  Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements IBSTGruppe.MoveFirst
    Static saParamErr() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveFirst", saParamErr,  _
                                KennungLesen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements IBSTGruppe.MoveLast
    Static saParamErr() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveLast", saParamErr,  _
                                KennungLesen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements IBSTGruppe.MoveNext
    Static saParamErr() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MoveNext", saParamErr,  _
                                KennungLesen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements IBSTGruppe.MovePrevious
    Static saParamErr() As String = {"KennungLesen"}
    Try
      prc_vv(CheckRef, "MovePrevious", saParamErr,  _
                                    KennungLesen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  
  ''' <summary>
  ''' The row count argument is forwarded as an Integer with no check here.
  ''' </summary>
  Public Sub Requery(ByVal nZeilen As Integer) Implements IBSTGruppe.Requery
    Static saParamErr() As String = {"nZeilen"}
    Try
      prc_vl(CheckRef, "Requery", saParamErr, _
                                  nZeilen)
    Catch ex As PcsVbException
      Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
    End Try
  End Sub

  ''' <summary>
  ''' Overrides the base property only so that it can also implement IBSTGruppe.StringRef; reads and
  ''' writes go straight to MyBase.
  ''' </summary>
  Public Overrides Property StringRef() As String Implements IBSTGruppe.StringRef
    Get
      StringRef = MyBase.StringRef
    End Get
    Set(ByVal Value As String)
      MyBase.StringRef = Value
    End Set
  End Property

  ''' <summary>
  ''' Forwards to MyBase in the same way, so the flag's effect lies entirely in the base class.
  ''' </summary>
  Public Overrides Property NoDestroy() As Boolean Implements IBSTGruppe.NoDestroy
    Get
        NoDestroy = MyBase.NoDestroy
    End Get
    Set(ByVal Value As Boolean)
        MyBase.NoDestroy = Value
    End Set
  End Property

  ''' <summary>
  ''' Marked ComVisible(False), so it is used only from .NET. Its sixteen fields match, in order,
  ''' the ByRef parameters of BeauftragteStelleGruppeLesen. Every field is Object and is Nothing in
  ''' a new Record until filled.
  ''' </summary>
  <Serializable> _
  <ComVisible(False)> _
  Public Structure Record
    Public Nummer As Object
    Public IK As Object
    Public Name As Object
    Public Straße As Object
    Public PLZ As Object
    Public Ort As Object
    Public Telefon As Object
    Public Hinweis As Object
    Public AnsprechPartner As Object
    Public AnsprechpartnerDirektruf As Object
    Public AnsprechpartnerTelefon As Object
    Public AnsprechpartnerFax As Object
    Public AnsprechpartnerVertreter As Object
    Public Bindungen As Object
    Public InhausPartner As Object
    Public KommunikationsPartner As Object
  End Structure

  <ComVisible(False)> _
  Public Function RecordLesen() As Record
    ' A local structure variable whose fields can be passed ByRef, so values written into them
    ' land in r itself.
    Dim r As New Record
    ' Each field is passed in the reader's parameter order. If a field is moved in Record or in
    ' the reader, this call must be changed to match, or values end up in the wrong fields.
    Me.BeauftragteStelleGruppeLesen(r.Nummer, _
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
                                    r.Bindungen, _
                                    r.InhausPartner, _
                                    r.KommunikationsPartner)
    ' Returns a copy of the filled structure. A COMException raised by the reader propagates out
    ' of this function.
    Return r
  End Function

  ''' <summary>
  ''' Hidden from COM, and it writes only the thirteen fields that BeauftragteStelleGruppeSchreiben
  ''' accepts. Bindungen, InhausPartner and KommunikationsPartner in r are ignored.
  ''' </summary>
  <ComVisible(False)> _
  Public Sub RecordSchreiben(ByVal r As Record)
    ' Because r arrives by value, a value placed back into r.Nummer through the ByRef parameter
    ' changes only this copy, never the caller's Record.
    Me.BeauftragteStelleGruppeSchreiben(r.Nummer, _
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
                                        r.AnsprechpartnerVertreter)
  End Sub

End Class
