Imports System.Runtime.InteropServices

''' <summary>
''' Objekt LeistungsKatalog 3_0_2
''' </summary>
<ComVisible(True)>
<Guid("2149d3b9-af89-575d-8c8a-281b41ebee2e")>
<ProgId("PriteRia.LeistungsKatalog302")>
<ClassInterface(ClassInterfaceType.None)>
<ComDefaultInterface(GetType(ILeistungsKatalog302))>
Public NotInheritable Class LeistungsKatalog302
    Inherits PCSObject
    Implements ILeistungsKatalog302

#Region "Konstanten"

    ''' <summary>
    ''' The class keeps no fields of its own. Every member below forwards to the remote object
    ''' through ClntOrbHelper and maps errors the same way. This id is the only per-class value
    ''' handed out by getId.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/LeistungsKatalog302:1.0"
    Private Const _sClassName As String = "LeistungsKatalog302"

#End Region


#Region "Enumerationen"

#End Region

    ''' <summary>
    ''' Returns the type id of the COM counterpart
    ''' </summary>
    ''' <returns>Type Id</returns>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Overrides Function getId() As String
        ' Answered locally from the constant, with no remote call and no CheckRef. It works even
        ' without a valid remote reference.
        getId = sTypeId
    End Function

    ''' <summary>
    ''' Supplies the base class's ClassName from the constant. Like getId, it needs no remote call.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ClassName = _sClassName
        End Get
    End Property


#Region "Funktionen"

    ''' <summary>
    ''' If the object has a valid remote reference then return all of its fields.
    ''' </summary>
    ''' <returns>Array of all fields of the object</returns>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Function Export(Optional ByVal isStruktur As Object = Nothing) _
                     As Object _
                    Implements ILeistungsKatalog302.Export
        ' A Static local is built once per instance, on the first call, and reused on later calls.
        ' VB guards its initializer, so concurrent first calls do not build it twice. The names go
        ' to the helper next to the values, so they must keep the same count and order as the
        ' value arguments of the call.
        Static sNames() As String = {"isStruktur"}
        Try
            ' CheckRef() is evaluated as the first argument inside the Try. A PCSVBException it
            ' raises is therefore converted like one from the remote call, and the helper is not
            ' reached when it fails.
            Export = ClntOrbHelper.fnv_vv(CheckRef(), "Export", sNames, isStruktur)
        Catch ex As PCSVBException
            ' Every wrapper in this class maps errors in the same way. Only PCSVBException is
            ' caught. It is rethrown as a COMException whose description is ex.p_description and
            ' whose HRESULT is -2146828288 plus ex.number. For example, ex.number 13 gives
            ' -2146828275, and ex.number 0 gives the base itself. The base is negative, so every
            ' mapped code has the failure bit set that COM callers test. A caller can subtract the
            ' same base to recover the server's number. Any other exception type passes through
            ' unchanged.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' If the object has a valid remote reference and the vVorgabe parameter contains
    ''' a valid VBArray with at least two fields, set all values of the remote object 
    ''' referred to by its object reference as follows:
    ''' - if the value of vVorgabe is an array field name, set the 
    ''' remote field to the value from vVorgabe
    ''' If the array in vVorgabe contains more field element pairs than the number of fields
    ''' in the object, raise the error E_INVALIDARG.
    ''' If the array in V vVorgabe contains less field element pairs than the number of fields
    ''' in the object, set the remaining (missing) object fields to a default
    ''' value( e.g. IsNull for variants or Empty for VT_DISPATCH VARIANTS )  .
    ''' If an object field is set from a variant with another variant type than the
    ''' type of the object field, raise the error E_INVALIDARG.
    ''' If the content of the vDummy parameter is not Null, 
    ''' the generic component will execute a synchronous activation.
    ''' if the content of the vDummy parameter is Null, 
    ''' the generic component will execute an asynchronous activation.
    ''' </summary>
    ''' <param name="vVorgabe">Array of field names and field values</param>
    ''' <param name="vDummy">Null or Empty for asynchronous call otherwise synchronous</param>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Sub Import(ByVal vVorgabe As Object,
                     Optional ByVal vDummy As Object = Nothing) _
                    Implements ILeistungsKatalog302.Import
        Static sNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' The remote operation name is "_Import", with a leading underscore, not the method
            ' name "Import". The string is handed to the helper as written, so keep this spelling.
            ' vDummy is forwarded as given, and it is Nothing when omitted.
            ClntOrbHelper.prc_vvvv(CheckRef(), "_Import", sNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            ' If ex.number is below -655360, the sum drops below -2147483648 and leaves the
            ' Integer range that the COMException error code takes. With overflow checks on, an
            ' OverflowException then replaces the intended COMException.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' If the object has a valid remote reference then return the 
    ''' array of all field names which can be read by the methods
    ''' GetFieldValues.
    ''' </summary>
    ''' <returns>Array of names of fields which can be read</returns>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Function ObjektLeseFelder() _
                     As Object _
                    Implements ILeistungsKatalog302.ObjektLeseFelder
        ' Parameterless calls pass an empty array, not Nothing, so the helper always receives an
        ' array of names.
        Static sNames() As String = {}
        Try
            ObjektLeseFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektLeseFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' If the object has a valid remote reference then return the 
    ''' array of all field names which can be set by the methods
    ''' SetFieldValues .
    ''' </summary>
    ''' <returns>Array of names of fields which can be set</returns>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Function ObjektSchreibFelder() _
                     As Object _
                    Implements ILeistungsKatalog302.ObjektSchreibFelder
        Static sNames() As String = {}
        Try
            ObjektSchreibFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektSchreibFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' If the object has a valid remote reference then return the 
    ''' array of all field names which identify a record contained in the table 
    ''' the object belongs to.
    ''' </summary>
    ''' <returns>Array of names of identifying fields</returns>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Function ObjektIdentifikationsFelder() _
                     As Object _
                    Implements ILeistungsKatalog302.ObjektIdentifikationsFelder
        Static sNames() As String = {}
        Try
            ObjektIdentifikationsFelder = ClntOrbHelper.fnv_(CheckRef(), "ObjektIdentifikationsFelder", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' If the object has a valid remote reference then return all of its fields.
    ''' </summary>
    ''' <param name="nNummer"></param>
    ''' <param name="sKennung"></param>
    ''' <param name="sTyp"></param>
    ''' <param name="lAnzahl"></param>
    ''' <param name="lUhrzeitVon"></param>
    ''' <param name="lUhrzeitBis"></param>
    ''' <param name="lBetrag"></param>
    ''' <param name="bIsMwSt"></param>
    ''' <param name="sDatumLE"></param>
    ''' <param name="sZusatz"></param>
    ''' <param name="sTypLeistungserbringer"></param>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Sub LeistungsKatalog302Lesen(Optional ByRef nNummer As Object = Nothing,
                                        Optional ByRef sKennung As Object = Nothing,
                                        Optional ByRef sTyp As Object = Nothing,
                                        Optional ByRef lAnzahl As Object = Nothing,
                                        Optional ByRef lUhrzeitVon As Object = Nothing,
                                        Optional ByRef lUhrzeitBis As Object = Nothing,
                                        Optional ByRef lBetrag As Object = Nothing,
                                        Optional ByRef bIsMwSt As Object = Nothing,
                                        Optional ByRef sDatumLE As Object = Nothing,
                                        Optional ByRef sZusatz As Object = Nothing,
                                        Optional ByRef sTypLeistungserbringer As Object = Nothing) _
                    Implements ILeistungsKatalog302.LeistungsKatalog302Lesen
        ' There are eleven names for the eleven ByRef arguments, in the same order as the call
        ' below. RecordLesen fills its array by index in this order, so reordering here means
        ' reordering there. nNummer is read here but is absent from the write call.
        Static sNames() As String = {
                             "nNummer",
                             "sKennung",
                             "sTyp",
                             "lAnzahl",
                             "lUhrzeitVon",
                             "lUhrzeitBis",
                             "lBetrag",
                             "bIsMwSt",
                             "sDatumLE",
                             "sZusatz",
                             "sTypLeistungserbringer"
                         }
        Try
            ' All eleven arguments are ByRef, so results come back through the caller's variables.
            ' If an optional ByRef argument is omitted, VB passes a temporary, and whatever is
            ' written to it is dropped.
            ClntOrbHelper.prc_rvrvrvrvrvrvrvrvrvrvrv(CheckRef(),
                                                     "LeistungsKatalog302Lesen",
                                                     sNames,
                                                     nNummer,
                                                     sKennung,
                                                     sTyp,
                                                     lAnzahl,
                                                     lUhrzeitVon,
                                                     lUhrzeitBis,
                                                     lBetrag,
                                                     bIsMwSt,
                                                     sDatumLE,
                                                     sZusatz,
                                                     sTypLeistungserbringer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ''' <summary>
    ''' Die Funktion liest an die Änderungsdaten einer Tabelle.
    ''' </summary>
    ''' <param name="sZeitHinzugefügt"></param>
    ''' <param name="sBenutzerHinzugefügt"></param>
    ''' <param name="sZeitModifiziert"></param>
    ''' <param name="sBenutzerModifiziert"></param>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt As Object = Nothing,
                                          Optional ByRef sBenutzerHinzugefügt As Object = Nothing,
                                          Optional ByRef sZeitModifiziert As Object = Nothing,
                                          Optional ByRef sBenutzerModifiziert As Object = Nothing) _
                    Implements ILeistungsKatalog302.ModifikationsNachweisLesen
        ' These parameter names keep the umlaut, unlike the getter operation names above. Both are
        ' handed to the helper as written, so do not align one spelling to the other.
        Static sNames() As String = {
                             "sZeitHinzugefügt",
                             "sBenutzerHinzugefügt",
                             "sZeitModifiziert",
                             "sBenutzerModifiziert"
                         }
        Try
            ClntOrbHelper.prc_rvrvrvrv(CheckRef(),
                                       "ModifikationsNachweisLesen",
                                       sNames,
                                       sZeitHinzugefügt,
                                       sBenutzerHinzugefügt,
                                       sZeitModifiziert,
                                       sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub


    ''' <summary>
    ''' Zugriff auf Objekt LeistungsKatalog 3_0_2 schreiben
    ''' </summary>
    ''' <param name="sKennung"></param>
    ''' <param name="sTyp"></param>
    ''' <param name="lAnzahl"></param>
    ''' <param name="lUhrzeitVon"></param>
    ''' <param name="lUhrzeitBis"></param>
    ''' <param name="lBetrag"></param>
    ''' <param name="bIsMwSt"></param>
    ''' <param name="sDatumLE"></param>
    ''' <param name="sZusatz"></param>
    ''' <param name="sTypLeistungserbringer"></param>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Sub LeistungsKatalog302Schreiben(Optional ByVal sKennung As Object = Nothing,
                                            Optional ByVal sTyp As Object = Nothing,
                                            Optional ByVal lAnzahl As Object = Nothing,
                                            Optional ByVal lUhrzeitVon As Object = Nothing,
                                            Optional ByVal lUhrzeitBis As Object = Nothing,
                                            Optional ByVal lBetrag As Object = Nothing,
                                            Optional ByVal bIsMwSt As Object = Nothing,
                                            Optional ByVal sDatumLE As Object = Nothing,
                                            Optional ByVal sZusatz As Object = Nothing,
                                            Optional ByVal sTypLeistungserbringer As Object = Nothing) _
                    Implements ILeistungsKatalog302.LeistungsKatalog302Schreiben
        ' There are ten names and no nNummer, so the number cannot be written through this call,
        ' which matches Nummer having no setter. RecordSchreiben passes its fields positionally in
        ' this order.
        Static sNames() As String = {
                             "sKennung",
                             "sTyp",
                             "lAnzahl",
                             "lUhrzeitVon",
                             "lUhrzeitBis",
                             "lBetrag",
                             "bIsMwSt",
                             "sDatumLE",
                             "sZusatz",
                             "sTypLeistungserbringer"
                         }
        Try
            ' Every parameter is an Optional ByVal Object. An omitted argument therefore reaches
            ' the helper as Nothing, exactly like one passed explicitly as Nothing.
            ClntOrbHelper.prc_vvvvvvvvvvvvvvvvvvvv(CheckRef(),
                                                   "LeistungsKatalog302Schreiben",
                                                   sNames,
                                                   sKennung,
                                                   sTyp,
                                                   lAnzahl,
                                                   lUhrzeitVon,
                                                   lUhrzeitBis,
                                                   lBetrag,
                                                   bIsMwSt,
                                                   sDatumLE,
                                                   sZusatz,
                                                   sTypLeistungserbringer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

#End Region

#Region "Eigenschaften"
    ''' <summary>
    ''' Eigenschaft: 
    '''   Objekt LeistungsKatalog 3_0_2
    ''' </summary>
    ''' <value>Wert von Nummer</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public ReadOnly Property Nummer() As Integer Implements ILeistungsKatalog302.Nummer
        Get
            ' Nothing is cached. Every property read is its own remote call, so two reads can
            ' differ if the entry changes in between.
            Static sNames() As String = {}
            Try
                ' Nummer has no setter. Among the members shown, the only one that takes a number
                ' in is AddNew(nNummer).
                Nummer = ClntOrbHelper.fnl_(CheckRef(), "get_Nummer", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Zeit einer Änderung
    ''' </summary>
    ''' <value>Wert von ZeitHinzugefügt</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public ReadOnly Property ZeitHinzugefügt() As String Implements ILeistungsKatalog302.ZeitHinzugefügt
        Get
            Static sNames() As String = {}
            Try
                ' The operation name spells the umlaut as "ue" ("get_ZeitHinzugefuegt"), while the
                ' .NET property keeps "ü". Only the string in this call has to match the remote
                ' name.
                ZeitHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_ZeitHinzugefuegt", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Benutzer einer Änderung
    ''' </summary>
    ''' <value>Wert von BenutzerHinzugefügt</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public ReadOnly Property BenutzerHinzugefügt() As String Implements ILeistungsKatalog302.BenutzerHinzugefügt
        Get
            Static sNames() As String = {}
            Try
                ' Same rule as ZeitHinzugefügt: the operation name uses "ue", not the umlaut.
                BenutzerHinzugefügt = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerHinzugefuegt", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Zeit einer Änderung
    ''' </summary>
    ''' <value>Wert von ZeitModifiziert</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public ReadOnly Property ZeitModifiziert() As String Implements ILeistungsKatalog302.ZeitModifiziert
        Get
            Static sNames() As String = {}
            Try
                ZeitModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_ZeitModifiziert", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Benutzer einer Änderung
    ''' </summary>
    ''' <value>Wert von BenutzerModifiziert</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public ReadOnly Property BenutzerModifiziert() As String Implements ILeistungsKatalog302.BenutzerModifiziert
        Get
            Static sNames() As String = {}
            Try
                BenutzerModifiziert = ClntOrbHelper.fns_(CheckRef(), "get_BenutzerModifiziert", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Objekt LeistungsKatalog 3_0_2
    ''' </summary>
    ''' <value>Wert von Kennung</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property Kennung() As String Implements ILeistungsKatalog302.Kennung
        Get
            Static sNames() As String = {}
            Try
                Kennung = ClntOrbHelper.fns_(CheckRef(), "get_Kennung", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames() As String = {"value"}
            Try
                ' Each setter sends its value in its own remote call. To change several fields in
                ' one call, use LeistungsKatalog302Schreiben or RecordSchreiben.
                ClntOrbHelper.prc_vs(CheckRef(), "put_Kennung", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Art des Eintrags ('A'lle/'Z'eitbasierter Eintrag/Zeitabschl.)
    ''' </summary>
    ''' <value>Wert von Typ</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property Typ() As String Implements ILeistungsKatalog302.Typ
        Get
            Static sNames() As String = {}
            Try
                Typ = ClntOrbHelper.fns_(CheckRef(), "get_Typ", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Typ", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Anzahl der Ware
    ''' </summary>
    ''' <value>Wert von Anzahl</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property Anzahl() As Integer Implements ILeistungsKatalog302.Anzahl
        Get
            Static sNames() As String = {}
            Try
                Anzahl = ClntOrbHelper.fnl_(CheckRef(), "get_Anzahl", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_Anzahl", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Uhrzeit von
    ''' </summary>
    ''' <value>Wert von UhrzeitVon</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property UhrzeitVon() As Integer Implements ILeistungsKatalog302.UhrzeitVon
        Get
            Static sNames() As String = {}
            Try
                UhrzeitVon = ClntOrbHelper.fnl_(CheckRef(), "get_UhrzeitVon", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_UhrzeitVon", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Uhrzeit bis
    ''' </summary>
    ''' <value>Wert von UhrzeitBis</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property UhrzeitBis() As Integer Implements ILeistungsKatalog302.UhrzeitBis
        Get
            Static sNames() As String = {}
            Try
                UhrzeitBis = ClntOrbHelper.fnl_(CheckRef(), "get_UhrzeitBis", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_UhrzeitBis", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Verrechnungspreis
    ''' </summary>
    ''' <value>Wert von Betrag</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property Betrag() As Integer Implements ILeistungsKatalog302.Betrag
        Get
            Static sNames() As String = {}
            Try
                ' The amount is an Integer on this side, so only whole values from -2147483648 to
                ' 2147483647 pass through.
                Betrag = ClntOrbHelper.fnl_(CheckRef(), "get_Betrag", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vl(CheckRef(), "put_Betrag", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Eigenschaft: 
    '''   Art der MwSt. aufschlagen
    ''' </summary>
    ''' <value>Wert von IsMwSt</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Vorgabe.NET-_3_00_000</version>
    Public Property IsMwSt() As Boolean Implements ILeistungsKatalog302.IsMwSt
        Get
            Static sNames() As String = {}
            Try
                IsMwSt = ClntOrbHelper.fnb_(CheckRef(), "get_IsMwSt", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vb(CheckRef(), "put_IsMwSt", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Datum der LE.
    ''' </summary>
    ''' <value>Wert von DatumLE</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Property DatumLE() As String Implements ILeistungsKatalog302.DatumLE
        Get
            Static sNames() As String = {}
            Try
                DatumLE = ClntOrbHelper.fns_(CheckRef(), "get_DatumLE", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_DatumLE", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Zusatzbeschreibung.
    ''' </summary>
    ''' <value>Wert von Zusatz</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Property Zusatz() As String Implements ILeistungsKatalog302.Zusatz
        Get
            Static sNames() As String = {}
            Try
                Zusatz = ClntOrbHelper.fns_(CheckRef(), "get_Zusatz", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_Zusatz", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property


    ''' <summary>
    '''   Identifizierung des Typ des Leistungserbringers.
    ''' </summary>
    ''' <value>Wert von TypLeistungserbringer</value>
    ''' <remarks>
    ''' </remarks>
    '''<version>Version</version>
    Public Property TypLeistungserbringer() As String Implements ILeistungsKatalog302.TypLeistungserbringer
        Get
            Static sNames() As String = {}
            Try
                TypLeistungserbringer = ClntOrbHelper.fns_(CheckRef(), "get_TypLeistungserbringer", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As String)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vs(CheckRef(), "put_TypLeistungserbringer", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' As the Default property, obj("Kennung") and obj.Feld("Kennung") make the same call. The
    ''' field name is not checked here. Any failure on it that comes back as PCSVBException surfaces
    ''' as a COMException.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements ILeistungsKatalog302.Feld
        Get
            Static sNames() As String = {"sFeldName"}
            Try
                Feld = ClntOrbHelper.fnv_vs(CheckRef(), "get_Feld", sNames, sFeldName)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Object)
            ' Get and Set each have their own Static names array. The Set list puts sFeldName
            ' before value, matching the argument order of prc_vsvv.
            Static sNames() As String = {"sFeldName", "value"}
            Try
                ClntOrbHelper.prc_vsvv(CheckRef(), "put_Feld", sNames, sFeldName, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The array of fields of the object key of the current entry of the associated record set or Null
    ''' if no object is associated or the record set is at BOF or EOF.
    ''' </summary>
    ''' <value>Wert von ObjektKennung</value>
    ''' <remarks>
    ''' ReadOnly
    ''' </remarks>
    '''<version>Version</version>
    Public ReadOnly Property ObjektKennung() As Object Implements ILeistungsKatalog302.ObjektKennung
        Get
            Static sNames() As String = {}
            Try
                ObjektKennung = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKennung", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' The string identifying the current record of the record set or Null
    ''' '''if no object is associated  or the record set is at BOF or EOF.
    ''' </summary>
    '''<remarks>
    ''' Version
    '''</remarks>
    Public ReadOnly Property ObjektEintrag() As String Implements ILeistungsKatalog302.ObjektEintrag
        Get
            Static sNames() As String = {}
            Try
                ObjektEintrag = ClntOrbHelper.fns_(CheckRef(), "get_ObjektEintrag", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return the object or filter property of the Criteria of the RecordSet
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property ObjektKriterien() As Object Implements ILeistungsKatalog302.ObjektKriterien
        Get
            Static sNames() As String = {}
            Try
                ObjektKriterien = ClntOrbHelper.fnv_(CheckRef(), "get_ObjektKriterien", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return an array of field names and values of the object associated to the recordset.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Function RecordSetAusgabe(Optional ByVal sFelder As Object = Nothing) As Object Implements ILeistungsKatalog302.RecordSetAusgabe
        Static sNames() As String = {"sFelder"}
        Try
            RecordSetAusgabe = ClntOrbHelper.fnv_vv(CheckRef(), "RecordSetAusgabe", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Associate a RecordSet Object with a valid Objektschnittstelle of a Object
    ''' of Type e.g. Worklow_V11 via its snapshot or database data provided
    ''' by the Synchronisationsinfo of an object of type CTyp or associate the record set of this object
    ''' with the most recently opened valid Objektschnittstelle, and set the scroll
    ''' position of the record set object set to: before the first record.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub OpenObject(ByVal sSessionId As String) Implements ILeistungsKatalog302.OpenObject
        Static sNames() As String = {"sSessionId"}
        Try
            ClntOrbHelper.prc_vs(CheckRef(), "OpenObject", sNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Disassociate a record set  from the object with which it is associated.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub CloseObject() Implements ILeistungsKatalog302.CloseObject
        Static sNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseObject", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Associate the RecordSet object with the objects matching the criteria
    ''' of the passed Where phrase, and the sort order of the passed Sorted by phrase,
    ''' and set the scroll position to before the first record of the set, and
    ''' provide read access to the database fields selected in sFelder  of the
    ''' result of this access.
    ''' If sWhere is not empty, set the filter criteria or objects of the associated
    ''' objektschnittstelle to the value provided in this phrase and
    ''' if sSortedBy is not empty, set the sort order to the value provided in this
    ''' phrase and read the record set data from the database or the snapshot
    ''' specified in the Synchronisationsinfo until the scroll position is set to:
    ''' before the first record
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    ''' <example> "Vatnummer='44'"
    ''' "Vorname='Else'"
    ''' "Vorname<'Else' and Vatnummer='44'"
    ''' "Vorname>'Else' and Vatnummer='44'"
    ''' </example>
    Public Sub OpenRecordSet(Optional ByVal sWhere As Object = Nothing,
                             Optional ByVal sSortedBy As Object = Nothing,
                             Optional ByVal bNoReadFirst As Object = Nothing) _
                    Implements ILeistungsKatalog302.OpenRecordSet
        Static sNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' Omitted sWhere, sSortedBy or bNoReadFirst reach the helper as Nothing. That gives
            ' three names and three values, in this order. The sWhere text is forwarded unchanged,
            ' with no quoting or escaping added here.
            ClntOrbHelper.prc_vvvvvv(CheckRef(), "OpenRecordSet", sNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Disassociate a record set  from the records with which it is associated.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub CloseRecordSet() Implements ILeistungsKatalog302.CloseRecordSet
        Static sNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "CloseRecordSet", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Return the number of fields which can be read by the methods GetFieldValues.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Function ObjektLeseFelderAnzahl() As Integer Implements ILeistungsKatalog302.ObjektLeseFelderAnzahl
        Static sNames() As String = {}
        Try
            ObjektLeseFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektLeseFelderAnzahl", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return the number of fields which can be set by the methods SetFieldValues.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Function ObjektSchreibFelderAnzahl() As Integer Implements ILeistungsKatalog302.ObjektSchreibFelderAnzahl
        Static sNames() As String = {}
        Try
            ObjektSchreibFelderAnzahl = ClntOrbHelper.fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return or set an array of fields of records in the recordset. 
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Property RecordSet(ByVal sFelder As Object) As Object Implements ILeistungsKatalog302.RecordSet
        Set(ByVal value As Object)
            Static sNames() As String = {"sFelder", "value"}
            Try
                ClntOrbHelper.prc_vvvv(CheckRef(), "put_RecordSet", sNames, sFelder, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
        Get
            Static sNames() As String = {"sFelder"}
            Try
                ' sFelder is the index of the RecordSet property. Get sends only sFelder, while
                ' Set sends sFelder first and then value.
                RecordSet = ClntOrbHelper.fnv_vv(CheckRef(), "get_RecordSet", sNames, sFelder)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return or set an array of field names and values. If the object which bas been
    ''' opened with the method OpenObject is empty then add a new empty
    ''' Objektschnittstelle generating its Key (Identification) if necessary.
    ''' If the call mode of the object is not synchronous then return an array containing the type name
    ''' of the object associated and a string which declares 
    ''' the current values of the Objektschnittstelle or set the fields of the primary 
    ''' objektschnittstelle associated to the values provided in the passed parameter.
    ''' If an object error occurs, an array containing the specific error information
    ''' is raised to the caller.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Function Objekt(Optional ByVal sFelder As Object = Nothing) As Object Implements ILeistungsKatalog302.Objekt
        Static sNames() As String = {"sFelder"}
        Try
            Objekt = ClntOrbHelper.fnv_vv(CheckRef(), "Objekt", sNames, sFelder)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return an array of field names of the Objektschnittstelle.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property Liste() As Object Implements ILeistungsKatalog302.Liste
        Get
            Static sNames() As String = {}
            Try
                Liste = ClntOrbHelper.fnv_(CheckRef(), "get_Liste", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Read the fields values of the first record of the record set defined by the 
    ''' Where phrase or the current record if Where is empty, store the content of the
    ''' field to the corresponding element of Felder and return True if successful 
    ''' and raise a run time error if an error occurs .
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    ''' <example> "Vatnummer='44'"
    ''' "Vorname='Else'"
    ''' "Vorname<'Else' and Vatnummer='44'"
    ''' "Vorname>'Else' and Vatnummer='44'"
    ''' </example>
    Public Function FeldLesen(ByRef Feld As String,
                          ByVal Where As String) As Object Implements ILeistungsKatalog302.FeldLesen
        Static sNames() As String = {"Feld", "Where"}
        Try
            ' Feld is ByRef String, so the caller's variable is handed through by reference. Where
            ' is ByVal and passed unchanged.
            FeldLesen = ClntOrbHelper.fnv_rsvs(CheckRef(), "FeldLesen", sNames, Feld, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return an array of field values of the  first record of the record set defined 
    ''' by the Where phrase or the current record if Where is empty. 
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    ''' <example> "Vatnummer='44'"
    ''' "Vorname='Else'"
    ''' "Vorname<'Else' and Vatnummer='44'"
    ''' "Vorname>'Else' and Vatnummer='44'"
    ''' </example>
    Public Function FelderLesen(ByVal Felder As Object,
                          ByVal Where As String) As Object Implements ILeistungsKatalog302.FelderLesen
        Static sNames() As String = {"Felder", "Where"}
        Try
            ' FelderLesen and RecordSetLesen share the helper and argument shape and differ only
            ' in the operation name sent.
            FelderLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "FelderLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return  the field  values  of the first record of the record set defined 
    ''' by the Where phrase or the current record if Where is empty. 
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    ''' <example> "Vatnummer='44'"
    ''' "Vorname='Else'"
    ''' "Vorname<'Else' and Vatnummer='44'"
    ''' "Vorname>'Else' and Vatnummer='44'"
    ''' </example>
    Public Function RecordSetLesen(ByVal Felder As Object,
                                   ByVal Where As String) As Object Implements ILeistungsKatalog302.RecordSetLesen
        Static sNames() As String = {"Felder", "Where"}
        Try
            RecordSetLesen = ClntOrbHelper.fnv_vvvs(CheckRef(), "RecordSetLesen", sNames, Felder, Where)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Return or set the absolute scroll position of the Recordset. 
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Property AbsolutePosition() As Integer Implements ILeistungsKatalog302.AbsolutePosition
        Get
            Static sNames() As String = {}
            Try
                AbsolutePosition = ClntOrbHelper.fnl_(CheckRef(), "get_AbsolutePosition", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Integer)
            Static sNames() As String = {"value"}
            Try
                ' The value is sent as given, with no range check in this wrapper.
                ClntOrbHelper.prc_vl(CheckRef(), "put_AbsolutePosition", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    '''<summary>
    ''' Returns now whether the record pointer is before the first record. 
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property BOF() As Boolean Implements ILeistungsKatalog302.BOF
        Get
            Static sNames() As String = {}
            Try
                BOF = ClntOrbHelper.fnb_(CheckRef(), "get_BOF", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return the count of records in the record set or the table of data associated.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property Count() As Integer Implements ILeistungsKatalog302.Count
        Get
            Static sNames() As String = {}
            Try
                Count = ClntOrbHelper.fnl_(CheckRef(), "get_Count", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return whether the record pointer is after the last record
    ''' of the records and if false then associate the recordset object with an empty
    ''' set of data, set the scroll position to before the first record of the set,
    ''' and provide read access to the database fields selected in sFelder.
    ''' Set the filter criteria or objects of the associated objektschnittstelle to the
    ''' value provided in the where phrase passed as a parameter otherwise take this 
    ''' phrase from the value of the synchronisationsinfo stored in the hilfe property if it is not empty,
    ''' set the sort order to the value provided in this phrase or alhabetically
    ''' by using the only or the first contained key field , then read the record set
    ''' data from the database or the snapshot  specified in the syncronisationsinfo
    ''' until the scroll position is set to: before the first record.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property EOF() As Boolean Implements ILeistungsKatalog302.EOF
        Get
            Static sNames() As String = {}
            Try
                ' Each EOF or BOF read is a remote call, so a loop that tests EOF per record pays
                ' one call per test.
                EOF = ClntOrbHelper.fnb_(CheckRef(), "get_EOF", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Continuing a database operation if other DB clients try to modify records
    ''' before edited data can be written, if the record set is editable, and set
    ''' the edit mode to lock edits. If the record Set is not editable a run time error
    ''' is   raised.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property LockEdits() As Boolean Implements ILeistungsKatalog302.LockEdits
        Get
            Static sNames() As String = {}
            Try
                LockEdits = ClntOrbHelper.fnb_(CheckRef(), "get_LockEdits", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return the name of the environment to which the record set object of the 
    ''' object  belongs to.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property NameEnvironment() As String Implements ILeistungsKatalog302.NameEnvironment
        Get
            Static sNames() As String = {}
            Try
                NameEnvironment = ClntOrbHelper.fns_(CheckRef(), "get_NameEnvironment", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return the name of the connection to which the record set object of the 
    ''' object  belongs to.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property NameConnection() As String Implements ILeistungsKatalog302.NameConnection
        Get
            Static sNames() As String = {}
            Try
                NameConnection = ClntOrbHelper.fns_(CheckRef(), "get_NameConnection", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return the name of the object foundclass as defined in the interface repository.
    ''' For details see: CTyp
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property NameRecordSet() As String Implements ILeistungsKatalog302.NameRecordSet
        Get
            Static sNames() As String = {}
            Try
                NameRecordSet = ClntOrbHelper.fns_(CheckRef(), "get_NameRecordSet", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Return or set the percentage position of the record pointer or the RecordSet.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Property PercentPosition() As Single Implements ILeistungsKatalog302.PercentPosition
        Get
            Static sNames() As String = {}
            Try
                ' The position is a Single, so it carries about seven significant digits.
                PercentPosition = ClntOrbHelper.fnf_(CheckRef(), "get_PercentPosition", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
        Set(ByVal value As Single)
            Static sNames() As String = {"value"}
            Try
                ClntOrbHelper.prc_vf(CheckRef(), "put_PercentPosition", sNames, value)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Set
    End Property

    '''<summary>
    ''' Returns whether the object and associated recordset object support move operations
    ''' which can be executed more than once.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property Restartable() As Boolean Implements ILeistungsKatalog302.Restartable
        Get
            Static sNames() As String = {}
            Try
                Restartable = ClntOrbHelper.fnb_(CheckRef(), "get_Restartable", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Return the number of records in the RecordSet.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property RowCount() As Integer Implements ILeistungsKatalog302.RowCount
        Get
            Static sNames() As String = {}
            Try
                RowCount = ClntOrbHelper.fnl_(CheckRef(), "get_RowCount", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

    '''<summary>
    ''' Return whether the record set is editable and can be modified.
    ''' </summary>
    '''<remarks>
    ''' ReadOnly
    ''' Version
    ''' </remarks>
    Public ReadOnly Property Updatable() As Integer Implements ILeistungsKatalog302.Updatable
        Get
            Static sNames() As String = {}
            Try
                Updatable = ClntOrbHelper.fnl_(CheckRef(), "get_Updatable", sNames)
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
            End Try
        End Get
    End Property

#End Region

#Region "Recordset-Funktionen"

    ''' <summary>
    ''' Increments the nummernring and returns the new value of the numbercircle 
    ''' specified in the sNummernkreis property.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Function NummerZiehen() As Integer Implements ILeistungsKatalog302.NummerZiehen
        Static sNames() As String = {}
        Try
            ' Each call is a separate remote operation with nothing cached, so two calls are two
            ' operations.
            NummerZiehen = ClntOrbHelper.fnl_(CheckRef(), "NummerZiehen", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Function

    ''' <summary>
    ''' Continue a database operation if other DB clients try to modify records
    ''' before edited data can be written, if the record set is editable, and set
    ''' the edit mode to edit in place.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub Edit() Implements ILeistungsKatalog302.Edit
        Static sNames() As String = {}
        Try
            ' This wrapper keeps no edit state. The order Edit or AddNew, then field changes, then
            ' Update is left to the caller.
            ClntOrbHelper.prc_(CheckRef(), "Edit", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Create a new record in the records that can be added to the records 
    ''' since the associated Objektschnittstelle is not  existing it will be created.
    ''' Remember that the last accessed record remains available
    ''' and can be edited until another record is created, found, or the recordset is
    ''' closed, repositioned or an update occured.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub AddNew(Optional ByVal nNummer As Object = Nothing) Implements ILeistungsKatalog302.AddNew
        Static sNames() As String = {"nNummer"}
        Try
            ' AddNew called without an argument sends Nothing for nNummer.
            ClntOrbHelper.prc_vv(CheckRef(), "AddNew", sNames, nNummer)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Store any changes made to the current record of the record set.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub Update() Implements ILeistungsKatalog302.Update
        Static sNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Update", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Delete the current record from the records and remove its key from the 
    ''' KeyList object associated to the record set.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub Delete() Implements ILeistungsKatalog302.Delete
        Static sNames() As String = {}
        Try
            ClntOrbHelper.prc_(CheckRef(), "Delete", sNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Scroll forward or backward the record pointer by the passed number of records
    ''' relative to the current position of the record pointer and associate the 
    ''' objektschnittstelle  with the fields of the record set.
    ''' If it would scroll before the first or after the last record, it is repositioned to the
    ''' first or last record respectively. Any changes that the user has made so
    ''' far without the Update method will be lost.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub Move(ByVal nZeilen As Integer,
             Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungsKatalog302.Move
        Static sNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ' nZeilen is an Integer and is always sent, so 0 goes through as a value. KennungLesen
            ' is Nothing when omitted.
            ClntOrbHelper.prc_vlvv(CheckRef(), "Move", sNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Associate the object of the record set with the first  record  of the 
    ''' Recordsset and the Recordset object with the first record of it.
    ''' Until the first record is  MoveNext must be called  for the first or a new
    ''' scroll position of the record pointer.
    ''' Remember that the last accessed record remains available
    ''' and can be edited until another record is  found, or the recordset is
    ''' repositioned.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub MoveFirst(Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungsKatalog302.MoveFirst
        Static sNames() As String = {"KennungLesen"}
        Try
            ' MoveFirst, MoveLast, MoveNext and MovePrevious share this shape: one optional
            ' KennungLesen, sent as Nothing when omitted.
            ClntOrbHelper.prc_vv(CheckRef(), "MoveFirst", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Associate the object of the record set with the last  record of the 
    ''' Recordsset and the Recordset object with the last record of it.
    ''' Remember that the last accessed record remains available
    ''' and can be edited until another record is  found, or the recordset is
    ''' repositioned.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub MoveLast(Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungsKatalog302.MoveLast
        Static sNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveLast", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Make the next record the current record of the records and set the recordset
    ''' object to the next record of the recordSet
    ''' Remember that the last accessed record remains available
    ''' and can be edited until another record is found, or the recordset is
    ''' repositioned.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub MoveNext(Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungsKatalog302.MoveNext
        Static sNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MoveNext", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' Make the previous record the current record of the records and set the recordset
    ''' object to the previous record of the recordSet 
    ''' Remember that the last accessed record remains available
    ''' and can be edited until another record is found, or the recordset is
    ''' repositioned.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub MovePrevious(Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungsKatalog302.MovePrevious
        Static sNames() As String = {"KennungLesen"}
        Try
            ClntOrbHelper.prc_vv(CheckRef(), "MovePrevious", sNames, KennungLesen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub

    ''' <summary>
    ''' The current objects of the collection of objects of the recordset are reloaded
    ''' and the associated objektschnittstelle is as passed previously are deleted
    ''' and the collection and the the first record of the collection is accessed by the object
    ''' with the fields passed previously.
    ''' </summary>
    '''<remarks>
    ''' Version
    ''' </remarks>
    Public Sub Requery(ByVal nZeilen As Integer) Implements ILeistungsKatalog302.Requery
        Static sNames() As String = {"nZeilen"}
        Try
            ' nZeilen is sent as an Integer with no check here.
            ClntOrbHelper.prc_vl(CheckRef(), "Requery", sNames, nZeilen)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.number)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' This member is overridden only so that ILeistungsKatalog302 can expose it to COM. Get and
    ''' Set forward unchanged to MyBase, so the behaviour stays the base class's.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ILeistungsKatalog302.StringRef
        Get
            StringRef = MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as StringRef: it exists for the interface, and the value lives in the base
    ''' class.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements ILeistungsKatalog302.NoDestroy
        Get
            NoDestroy = MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property


    ''' <summary>
    ''' Field names, order and types mirror the parameters of LeistungsKatalog302Lesen.
    ''' ComVisible(False) keeps the structure out of the COM type information, so COM clients use
    ''' the Object-parameter methods instead. Serializable lets the .NET serializers copy it.
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
        Public nNummer As Integer
        Public sKennung As String
        Public sTyp As String
        Public lAnzahl As Integer
        Public lUhrzeitVon As Integer
        Public lUhrzeitBis As Integer
        Public lBetrag As Integer
        Public bIsMwSt As Boolean
        Public sDatumLE As String
        Public sZusatz As String
        Public sTypLeistungserbringer As String
    End Structure

    ''' <summary>
    ''' Hidden from COM, so only .NET callers see the typed Record. It makes exactly one remote read
    ''' through LeistungsKatalog302Lesen, and errors from that read already arrive as COMException
    ''' before any Convert runs.
    ''' </summary>
    <ComVisible(False)>
    Public Function RecordLesen() As Record

        ' o(10) declares indices 0 to 10, which gives eleven slots, one per ByRef parameter of
        ' LeistungsKatalog302Lesen.
        Dim o(10) As Object
        ' Array elements passed to ByRef parameters are passed by reference, so the values the
        ' read writes back land directly in o. Index k must stay the k-th parameter, from nNummer
        ' at 0 to sTypLeistungserbringer at 10.
        Me.LeistungsKatalog302Lesen(o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10))

        ' Convert turns Nothing into 0, "" or False, so a field left empty cannot be told apart
        ' from a real zero, empty string or False. DBNull.Value becomes "" in the string fields,
        ' but it throws InvalidCastException in the Integer and Boolean fields. Convert.ToInt32
        ' rounds a Double half to even (2.5 gives 2, 3.5 gives 4). It throws FormatException on a
        ' non-numeric string and OverflowException outside the Integer range. Convert.ToBoolean
        ' accepts the strings "True" and "False" but throws FormatException on "1".
        Return New Record With {
            .nNummer = Convert.ToInt32(o(0)),
            .sKennung = Convert.ToString(o(1)),
            .sTyp = Convert.ToString(o(2)),
            .lAnzahl = Convert.ToInt32(o(3)),
            .lUhrzeitVon = Convert.ToInt32(o(4)),
            .lUhrzeitBis = Convert.ToInt32(o(5)),
            .lBetrag = Convert.ToInt32(o(6)),
            .bIsMwSt = Convert.ToBoolean(o(7)),
            .sDatumLE = Convert.ToString(o(8)),
            .sZusatz = Convert.ToString(o(9)),
            .sTypLeistungserbringer = Convert.ToString(o(10))
        }
    End Function

    ''' <summary>
    ''' Hidden from COM. All ten writable fields go in one remote call through
    ''' LeistungsKatalog302Schreiben rather than ten property sets.
    ''' </summary>
    <ComVisible(False)>
    Public Sub RecordSchreiben(ByVal r As Record)

        ' r.sKennung goes through an Object local, and a Nothing string reaches the server the
        ' same as an omitted argument. The same holds for the other string fields. r.nNummer is
        ' never sent, because the write takes no number. The Integer and Boolean fields always go
        ' as values, so 0 and False are written, not skipped.
        Dim o As Object = r.sKennung
        Me.LeistungsKatalog302Schreiben(o, r.sTyp, r.lAnzahl, r.lUhrzeitVon, r.lUhrzeitBis, r.lBetrag, r.bIsMwSt, r.sDatumLE,
                                        r.sZusatz, r.sTypLeistungserbringer)
    End Sub

End Class
