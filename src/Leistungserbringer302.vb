' Exposes a record type to COM in which most members forward to an operation on the object
' returned by CheckRef(), using call helpers inherited from IXRORIOObject. Each wrapper passes an
' operation name, a static array of parameter names and the arguments in that same order, then
' returns whatever the helper yields. A PCSVBException from any helper is rethrown as a
' COMException whose HRESULT is &H800A0000 plus the error number. The wrappers hold no state of
' their own, so no order of OpenObject, OpenRecordSet, the Move calls, Edit, AddNew or Update is
' checked here. Two .NET-only methods at the end convert between the positional read and write
' calls and a Record structure.
Imports System.Runtime.InteropServices
Imports IXRORIOComProxy


''' <summary>
''' ClassInterfaceType.None stops COM from generating a class interface, so COM clients see only
''' ILeistungserbringer302, which ComDefaultInterface makes the default. A public member added
''' without an Implements clause therefore stays invisible to COM. The fixed Guid keeps the CLSID
''' stable across rebuilds, and the ProgId is the name that late-bound clients pass to create the
''' object.
''' </summary>
<ComVisible(True)> _
<Guid("0DB1A5B0-8355-54C5-934A-73E371FD6C59")> _
<ClassInterface(ClassInterfaceType.None)> _
<ProgId("PriteRia.Leistungserbringer302")> _
<ComDefaultInterface(GetType(ILeistungserbringer302))> _
Public NotInheritable Class Leistungserbringer302
Inherits IXRORIOObject

    Implements ILeistungserbringer302

    ''' <summary>
    ''' getId returns this constant unchanged, so each instance reports the same type identifier to
    ''' the base class and its callers.
    ''' </summary>
    Const sTypeId As String = "IDL:IXRORIO/Leistungserbringer302:1.0"
    ''' <summary>
    ''' Returned by the ClassName override, so base-class code that reads ClassName gets this
    ''' literal rather than a name taken by reflection.
    ''' </summary>
    Const _sClassName As String = "Leistungserbringer302"

    ''' <summary>
    ''' No fields are set up here; any per-object state comes from the IXRORIOObject constructor.
    ''' </summary>
    Public Sub New()
        ' The base constructor must run before CheckRef() is used by any of the wrappers below.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Overrides the base-class member, so base code that calls getId reaches this constant.
    ''' </summary>
    Public Overrides Function getId() As String
        ' Assigning to the function name sets the return value; the function has no other path.
        getId = sTypeId
    End Function

    Protected Overrides ReadOnly Property ClassName() As String
        Get
            ' Uses the same function-name assignment style as getId; the value never changes
            ' between calls.
            ClassName = _sClassName
        End Get
    End Property


    'Standad FrameWork Methods
    Public Function Export(Optional ByVal isStruktur = Nothing) As Object Implements ILeistungserbringer302.Export
        ' In VB.NET a Static local in an instance method is stored per instance and initialised
        ' only on the first call, so each object builds this array once. Its entries must list the
        ' parameters in the same order as the values passed to the helper. Swapping one without
        ' the other pairs a name with the wrong value.
        Static paramNames() As String = {"isStruktur"}
        ' Only PCSVBException is caught; any other exception from CheckRef() or the helper passes
        ' to the caller unchanged.
        Try
            ' An omitted isStruktur arrives as Nothing and is forwarded as Nothing; the wrapper
            ' does not check or replace it.
            Export = fnv_vv(CheckRef(), "Export", paramNames, isStruktur)
        Catch ex As PCSVBException
            ' Example: ex.number 13 gives &H800A000D. That puts the number in the low word, under
            ' the facility code that Visual Basic errors use, and p_description becomes the
            ' exception message.
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' vDummy is optional and is forwarded even when the caller leaves it out, so the helper always
    ''' receives two values.
    ''' </summary>
    Public Sub Import(ByVal vVorgabe, Optional ByVal vDummy = Nothing) Implements ILeistungserbringer302.Import
        ' Two names for the two Object arguments; the helper name prc_vvvv carries one letter pair
        ' for each of them.
        Static paramNames() As String = {"vVorgabe", "vDummy"}
        Try
            ' The operation is named "_Import", with a leading underscore, while most wrappers
            ' here use their own name. Keep the underscore when editing, because it is the string
            ' that is sent.
            prc_vvvv(CheckRef(), "_Import", paramNames, vVorgabe, vDummy)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' Takes no arguments; the result comes back as a plain Object with no conversion.
    ''' </summary>
    Public Function ObjektLeseFelder() As Object Implements ILeistungserbringer302.ObjektLeseFelder
        ' Even with no parameters an empty name array is still passed, so every helper receives
        ' the same argument shape.
        Static paramNames() As String = {}
        Try
            ' fnv_ is the helper paired with Object results throughout this file; fns_, fnl_, fnb_
            ' and fnf_ feed String, Integer, Boolean and Single members.
            ObjektLeseFelder = fnv_(CheckRef(), "ObjektLeseFelder", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' Same shape as ObjektLeseFelder; only the operation name differs.
    ''' </summary>
    Public Function ObjektSchreibFelder() As Object Implements ILeistungserbringer302.ObjektSchreibFelder
        Static paramNames() As String = {}
        Try
            ' The result is returned as received; its element type is not checked here.
            ObjektSchreibFelder = fnv_(CheckRef(), "ObjektSchreibFelder", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' Another no-argument query returning Object, sent under its own name.
    ''' </summary>
    Public Function ObjektIdentifikationsFelder() As Object Implements ILeistungserbringer302.ObjektIdentifikationsFelder
        Static paramNames() As String = {}
        Try
            ' Like the two queries above, the result is returned unchanged.
            ObjektIdentifikationsFelder = fnv_(CheckRef(), "ObjektIdentifikationsFelder", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    'Objekt Methods
    Public Sub Leistungserbringer302Lesen(Optional ByRef nNummer = Nothing, _
                                        Optional ByRef sIK = Nothing, _
                                        Optional ByRef sName = Nothing, _
                                        Optional ByRef sStraße = Nothing, _
                                        Optional ByRef sPLZ = Nothing, _
                                        Optional ByRef sOrt = Nothing, _
                                        Optional ByRef sTelefon = Nothing, _
                                        Optional ByRef sHinweis = Nothing, _
                                        Optional ByRef sAnsprechpartner = Nothing, _
                                        Optional ByRef sAnsprechpartnerDirektruf = Nothing, _
                                        Optional ByRef sAnsprechpartnerTelefon = Nothing, _
                                        Optional ByRef sAnsprechpartnerFax = Nothing, _
                                        Optional ByRef sAnsprechpartnerVertreter = Nothing, _
                                        Optional ByRef lKrankenhausNr = Nothing, _
                                        Optional ByRef sAbrechnungsCode = Nothing, _
                                        Optional ByRef sTarifKennzeichen = Nothing, _
                                        Optional ByRef sRechnungsArt = Nothing, _
                                        Optional ByRef vNachrichten = Nothing)
        ' Eighteen names, one for each ByRef parameter and in the same order. Because every
        ' argument is passed ByRef, values the helper writes back reach the caller's variables;
        ' RecordLesen depends on this to fill its array.
        Static paramNames() As String = {"nNummer", "sIK", "sName", "sStraße", "sPLZ", _
                                   "sOrt", "sTelefon", "sHinweis", "sAnsprechpartner", _
                                   "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", _
                                   "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", _
                                   "lKrankenhausNr", "sAbrechnungsCode", "sTarifKennzeichen", _
                                   "sRechnungsArt", "vNachrichten"}
        ' A failure surfaces as a COMException; whether any of the ByRef arguments were already
        ' written by then is not controlled here.
        Try
            ' The helper name carries eighteen "rv" pairs, one per argument. The letter r matches
            ' the ByRef passing used in this file, as in fnv_rsvs below.
            prc_rvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrvrv(CheckRef(), "Leistungserbringer302Lesen", _
                                               paramNames, nNummer, sIK, sName, sStraße, sPLZ, sOrt, _
                                               sTelefon, sHinweis, sAnsprechpartner, _
                                               sAnsprechpartnerDirektruf, _
                                               sAnsprechpartnerTelefon, _
                                               sAnsprechpartnerFax, _
                                               sAnsprechpartnerVertreter, _
                                               lKrankenhausNr, sAbrechnungsCode, sTarifKennzeichen, _
                                               sRechnungsArt, vNachrichten)

        Catch ex As PCSVBException
            ' Same error mapping as elsewhere, so a COM caller receives an HRESULT in the
            ' &H800A0000 range.
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' Four ByRef outputs for the add and change times and users. The four read-only properties
    ''' further down fetch values with matching names one at a time through get_ operations.
    ''' </summary>
    Public Sub ModifikationsNachweisLesen(Optional ByRef sZeitHinzugefügt = Nothing, _
                                          Optional ByRef sBenutzerHinzugefügt = Nothing, _
                                          Optional ByRef sZeitModifiziert = Nothing, _
                                          Optional ByRef sBenutzerModifiziert = Nothing)
        ' The order here must match the four arguments in the call below.
        Static paramNames() As String = {"sZeitHinzugefügt", "sBenutzerHinzugefügt", _
                                   "sZeitModifiziert", "sBenutzerModifiziert"}
        Try
            ' Four "rv" pairs for four ByRef arguments, following the same naming pattern as the
            ' read call above.
            prc_rvrvrvrv(CheckRef(), "ModifikationsNachweisLesen", paramNames, sZeitHinzugefügt, _
                            sBenutzerHinzugefügt, sZeitModifiziert, sBenutzerModifiziert)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' Takes seventeen values, one fewer than the read call: there is no nNummer, so the number is
    ''' never sent by this method.
    ''' </summary>
    Public Sub Leistungserbringer302Schreiben(Optional ByVal sIK = Nothing, _
                                        Optional ByVal sName = Nothing, _
                                        Optional ByVal sStraße = Nothing, _
                                        Optional ByVal sPLZ = Nothing, _
                                        Optional ByVal sOrt = Nothing, _
                                        Optional ByVal sTelefon = Nothing, _
                                        Optional ByVal sHinweis = Nothing, _
                                        Optional ByVal sAnsprechpartner = Nothing, _
                                        Optional ByVal sAnsprechpartnerDirektruf = Nothing, _
                                        Optional ByVal sAnsprechpartnerTelefon = Nothing, _
                                        Optional ByVal sAnsprechpartnerFax = Nothing, _
                                        Optional ByVal sAnsprechpartnerVertreter = Nothing, _
                                        Optional ByVal lKrankenhausNr = Nothing, _
                                        Optional ByVal sAbrechnungsCode = Nothing, _
                                        Optional ByVal sTarifKennzeichen = Nothing, _
                                        Optional ByVal sRechnungsArt = Nothing, _
                                        Optional ByVal vNachrichten = Nothing)
        ' Starts at sIK. Apart from the missing nNummer, it lists the same names in the same order
        ' as the read call.
        Static paramNames() As String = {"sIK", "sName", "sStraße", "sPLZ", "sOrt", _
                                   "sTelefon", "sHinweis", "sAnsprechpartner", _
                                   "sAnsprechpartnerDirektruf", "sAnsprechpartnerTelefon", _
                                   "sAnsprechpartnerFax", "sAnsprechpartnerVertreter", _
                                   "lKrankenhausNr", "sAbrechnungsCode", "sTarifKennzeichen", _
                                   "sRechnungsArt", "vNachrichten"}
        Try
            ' Each argument is passed ByVal, so nothing the helper does is written back into the
            ' caller's variables.
            prc_vvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvvv(CheckRef(), "Leistungserbringer302Schreiben", _
                                               paramNames, sIK, sName, sStraße, sPLZ, sOrt, _
                                               sTelefon, sHinweis, sAnsprechpartner, _
                                               sAnsprechpartnerDirektruf, _
                                               sAnsprechpartnerTelefon, _
                                               sAnsprechpartnerFax, _
                                               sAnsprechpartnerVertreter, _
                                               lKrankenhausNr, sAbrechnungsCode, sTarifKennzeichen, _
                                               sRechnungsArt, vNachrichten)

        Catch ex As PCSVBException
            ' Same mapping from PCSVBException to COMException as in the read call.
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub


    'Object Properties
    Public ReadOnly Property Nummer() As Integer Implements ILeistungserbringer302.Nummer
        Get
            ' A getter with no arguments still passes an empty name array, as the method wrappers
            ' do.
            Static paramNames() As String = {}
            Try
                ' Read-only through this class: no put_Nummer call exists here, and the write call
                ' above has no number parameter either.
                Nummer = fnl_(CheckRef(), "get_Nummer", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ZeitHinzugefügt() As String Implements ILeistungserbringer302.ZeitHinzugefügt
        Get
            ' Each accessor keeps its own Static array, because each Get or Set block is a
            ' separate procedure.
            Static paramNames() As String = {}
            Try
                ' The operation name spells the umlaut as "ue", while the .NET member keeps "ü";
                ' keep the ASCII form in the string.
                ZeitHinzugefügt = fns_(CheckRef(), "get_ZeitHinzugefuegt", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property BenutzerHinzugefügt() As String Implements ILeistungserbringer302.BenutzerHinzugefügt
        Get
            Static paramNames() As String = {}
            Try
                ' Also uses "ue" for "ü" in the operation name, matching get_ZeitHinzugefuegt.
                BenutzerHinzugefügt = fns_(CheckRef(), "get_BenutzerHinzugefuegt", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ZeitModifiziert() As String Implements ILeistungserbringer302.ZeitModifiziert
        Get
            Static paramNames() As String = {}
            Try
                ' No umlaut here, so the operation name matches the property name directly.
                ZeitModifiziert = fns_(CheckRef(), "get_ZeitModifiziert", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property BenutzerModifiziert() As String Implements ILeistungserbringer302.BenutzerModifiziert
        Get
            Static paramNames() As String = {}
            Try
                ' Read-only like the other three change-tracking properties; none of them has a
                ' setter.
                BenutzerModifiziert = fns_(CheckRef(), "get_BenutzerModifiziert", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    ''' <summary>
    ''' A read-write pair: the getter calls get_IK and the setter calls put_IK, each with its own
    ''' name array.
    ''' </summary>
    Public Property IK() As String Implements ILeistungserbringer302.IK
        Get
            Static paramNames() As String = {}
            Try
                IK = fns_(CheckRef(), "get_IK", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            ' The entry "value" is a string literal, not the parameter's identifier, so renaming
            ' the VB parameter does not change what is sent.
            Static paramNames() As String = {"value"}
            Try
                ' prc_vs is used wherever a single String is written; the value is passed as
                ' given, including Nothing.
                prc_vs(CheckRef(), "put_IK", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Name() As String Implements ILeistungserbringer302.Name
        Get
            Static paramNames() As String = {}
            Try
                ' Same get and put pairing as IK, under the names get_Name and put_Name.
                Name = fns_(CheckRef(), "get_Name", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                ' Writes one String through prc_vs, like the other string setters.
                prc_vs(CheckRef(), "put_Name", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Straße() As String Implements ILeistungserbringer302.Straße
        Get
            Static paramNames() As String = {}
            Try
                ' The operation name spells "ß" as "ss" (get_Strasse), while the property keeps
                ' "Straße".
                Straße = fns_(CheckRef(), "get_Strasse", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                ' The setter uses the same "ss" spelling, put_Strasse; the two strings must stay
                ' in step.
                prc_vs(CheckRef(), "put_Strasse", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property PLZ() As String Implements ILeistungserbringer302.PLZ
        Get
            Static paramNames() As String = {}
            Try
                ' Returned as String; a postcode is not converted to a number anywhere here.
                PLZ = fns_(CheckRef(), "get_PLZ", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                ' Sent through prc_vs like the other string fields.
                prc_vs(CheckRef(), "put_PLZ", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Ort() As String Implements ILeistungserbringer302.Ort
        Get
            Static paramNames() As String = {}
            Try
                ' Plain get and put pair for Ort, with no transformation of the value.
                Ort = fns_(CheckRef(), "get_Ort", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_Ort", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Telefon() As String Implements ILeistungserbringer302.Telefon
        Get
            Static paramNames() As String = {}
            Try
                ' The getter goes through fns_, as every String property in this file does.
                Telefon = fns_(CheckRef(), "get_Telefon", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_Telefon", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Hinweis() As String Implements ILeistungserbringer302.Hinweis
        Get
            Static paramNames() As String = {}
            Try
                ' The free-text field Hinweis uses the same string pair as the address fields.
                Hinweis = fns_(CheckRef(), "get_Hinweis", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_Hinweis", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AnsprechPartner() As String Implements ILeistungserbringer302.AnsprechPartner
        Get
            Static paramNames() As String = {}
            Try
                ' The operation names use "AnsprechPartner" with a capital P, unlike
                ' "sAnsprechpartner" in the read and write name arrays; each string is sent
                ' exactly as written.
                AnsprechPartner = fns_(CheckRef(), "get_AnsprechPartner", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AnsprechPartner", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerDirektruf() As String Implements ILeistungserbringer302.AnsprechpartnerDirektruf
        Get
            Static paramNames() As String = {}
            Try
                ' One of four contact-person fields, each with its own get and put operation.
                AnsprechpartnerDirektruf = fns_(CheckRef(), "get_AnsprechpartnerDirektruf", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AnsprechpartnerDirektruf", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerTelefon() As String Implements ILeistungserbringer302.AnsprechpartnerTelefon
        Get
            Static paramNames() As String = {}
            Try
                ' Same pattern as AnsprechpartnerDirektruf.
                AnsprechpartnerTelefon = fns_(CheckRef(), "get_AnsprechpartnerTelefon", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AnsprechpartnerTelefon", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerFax() As String Implements ILeistungserbringer302.AnsprechpartnerFax
        Get
            Static paramNames() As String = {}
            Try
                ' Same pattern, under the name AnsprechpartnerFax.
                AnsprechpartnerFax = fns_(CheckRef(), "get_AnsprechpartnerFax", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AnsprechpartnerFax", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AnsprechpartnerVertreter() As String Implements ILeistungserbringer302.AnsprechpartnerVertreter
        Get
            Static paramNames() As String = {}
            Try
                ' The last contact-person field, again a String get and put pair.
                AnsprechpartnerVertreter = fns_(CheckRef(), "get_AnsprechpartnerVertreter", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AnsprechpartnerVertreter", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property KrankenhausNr() As Integer Implements ILeistungserbringer302.KrankenhausNr
        Get
            Static paramNames() As String = {}
            Try
                ' An Integer field, so it reads through fnl_ rather than fns_.
                KrankenhausNr = fnl_(CheckRef(), "get_KrankenhausNr", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As Integer)
            Static paramNames() As String = {"value"}
            Try
                ' prc_vl writes one Integer; the Record field lKrankenhausNr has the same Integer
                ' type.
                prc_vl(CheckRef(), "put_KrankenhausNr", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property AbrechnungsCode() As String Implements ILeistungserbringer302.AbrechnungsCode
        Get
            Static paramNames() As String = {}
            Try
                ' Back to String fields, read through fns_.
                AbrechnungsCode = fns_(CheckRef(), "get_AbrechnungsCode", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_AbrechnungsCode", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Tarifkennzeichen() As String Implements ILeistungserbringer302.Tarifkennzeichen
        Get
            Static paramNames() As String = {}
            Try
                ' The property name uses a lower-case k, while the read and write arrays use
                ' "sTarifKennzeichen"; the strings are sent as written.
                Tarifkennzeichen = fns_(CheckRef(), "get_Tarifkennzeichen", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_Tarifkennzeichen", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Rechnungsart() As String Implements ILeistungserbringer302.Rechnungsart
        Get
            Static paramNames() As String = {}
            Try
                ' Same get and put pattern as the other string fields.
                Rechnungsart = fns_(CheckRef(), "get_Rechnungsart", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As String)
            Static paramNames() As String = {"value"}
            Try
                prc_vs(CheckRef(), "put_Rechnungsart", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public Property Nachrichten() As Object Implements ILeistungserbringer302.Nachrichten
        Get
            Static paramNames() As String = {}
            Try
                ' An Object field: fnv_ returns it and prc_vv writes it, with no type check in
                ' either direction.
                Nachrichten = fnv_(CheckRef(), "get_Nachrichten", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The setter parameter is named Value but the name array says "value"; only the
            ' literal is passed.
            Static paramNames() As String = {"value"}
            Try
                prc_vv(CheckRef(), "put_Nachrichten", paramNames, Value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Because this is the Default property, a caller can write obj("Name") to read or set a field
    ''' by its name.
    ''' </summary>
    Default Public Property Feld(ByVal sFeldName As String) As Object Implements ILeistungserbringer302.Feld
        Get
            Static paramNames() As String = {"sFeldName"}
            Try
                ' The field name is sent as the single String argument through fnv_vs, and the
                ' result comes back as Object.
                Feld = fnv_vs(CheckRef(), "get_Feld", paramNames, sFeldName)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal Value As Object)
            ' The name comes before the value, matching the order of the two arguments in
            ' prc_vsvv.
            Static paramNames() As String = {"sFeldName", "value"}
            Try
                ' The field name is passed to the helper unchecked, exactly as the caller gave it.
                prc_vsvv(CheckRef(), "put_Feld", paramNames, sFeldName, Value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public ReadOnly Property ObjektKennung() As Object Implements ILeistungserbringer302.ObjektKennung
        Get
            Static paramNames() As String = {}
            Try
                ' Read-only and typed Object; the wrapper returns the result unchanged.
                ObjektKennung = fnv_(CheckRef(), "get_ObjektKennung", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ObjektEintrag() As String Implements ILeistungserbringer302.ObjektEintrag
        Get
            Static paramNames() As String = {}
            Try
                ' Unlike ObjektKennung, this one is typed String and read through fns_.
                ObjektEintrag = fns_(CheckRef(), "get_ObjektEintrag", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property ObjektKriterien() As Object Implements ILeistungserbringer302.ObjektKriterien
        Get
            Static paramNames() As String = {}
            Try
                ' Another read-only Object result, read through fnv_.
                ObjektKriterien = fnv_(CheckRef(), "get_ObjektKriterien", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    'Objekt Methods
    Public Function RecordSetAusgabe(Optional ByVal sFelder = Nothing) As Object Implements ILeistungserbringer302.RecordSetAusgabe
        ' When sFelder is omitted it is sent as Nothing.
        Static paramNames() As String = {"sFelder"}
        Try
            ' Same helper as Export, one Object in and one Object out.
            RecordSetAusgabe = fnv_vv(CheckRef(), "RecordSetAusgabe", paramNames, sFelder)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' The only method here that takes a session identifier; it is passed on unchanged as a String.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements ILeistungserbringer302.OpenObject
        Static paramNames() As String = {"sSessionId"}
        Try
            ' No result is returned; failures reach the caller only as the mapped COMException.
            prc_vs(CheckRef(), "OpenObject", paramNames, sSessionId)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub CloseObject() Implements ILeistungserbringer302.CloseObject
        Static paramNames() As String = {}
        Try
            ' Takes no arguments, and this wrapper does not change any local state.
            prc_(CheckRef(), "CloseObject", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    ''' <summary>
    ''' All three parameters are optional Objects. An omitted value and an explicit Nothing both
    ''' reach the helper as Nothing, so the two cases cannot be told apart past this point.
    ''' </summary>
    Public Sub OpenRecordSet(Optional ByVal sWhere = Nothing, Optional ByVal sSortedBy = Nothing, Optional ByVal bNoReadFirst = Nothing) Implements ILeistungserbringer302.OpenRecordSet
        Static paramNames() As String = {"sWhere", "sSortedBy", "bNoReadFirst"}
        Try
            ' Three values, hence three "vv" pairs in the helper name.
            prc_vvvvvv(CheckRef(), "OpenRecordSet", paramNames, sWhere, sSortedBy, bNoReadFirst)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub CloseRecordSet() Implements ILeistungserbringer302.CloseRecordSet
        Static paramNames() As String = {}
        Try
            ' The counterpart to OpenRecordSet; it is sent with no arguments.
            prc_(CheckRef(), "CloseRecordSet", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Function ObjektLeseFelderAnzahl() As Integer Implements ILeistungserbringer302.ObjektLeseFelderAnzahl
        Static paramNames() As String = {}
        Try
            ' Returns an Integer count via fnl_, next to ObjektLeseFelder, which returns Object.
            ObjektLeseFelderAnzahl = fnl_(CheckRef(), "ObjektLeseFelderAnzahl", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public Function ObjektSchreibFelderAnzahl() As Integer Implements ILeistungserbringer302.ObjektSchreibFelderAnzahl
        Static paramNames() As String = {}
        Try
            ' Same pattern as ObjektLeseFelderAnzahl for the write fields.
            ObjektSchreibFelderAnzahl = fnl_(CheckRef(), "ObjektSchreibFelderAnzahl", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    ''' <summary>
    ''' A property with a parameter: both accessors send sFelder first, and the setter adds the
    ''' value after it.
    ''' </summary>
    Public Property RecordSet(ByVal sFelder) As Object Implements ILeistungserbringer302.RecordSet
        Set(ByVal Value As Object)
            ' Two names for the key and the value, in the order the helper receives them.
            Static paramNames() As String = {"sFelder", "value"}
            Try
                ' prc_vvvv carries two Object arguments here, the same helper that Import uses.
                prc_vvvv(CheckRef(), "put_RecordSet", paramNames, sFelder, Value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set

        Get
            Static paramNames() As String = {"sFelder"}
            Try
                ' The getter sends only sFelder and returns the helper's Object unchanged.
                RecordSet = fnv_vv(CheckRef(), "get_RecordSet", paramNames, sFelder)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property

    Public Function Objekt(Optional ByVal sFelder = Nothing) As Object Implements ILeistungserbringer302.Objekt
        Static paramNames() As String = {"sFelder"}
        Try
            ' Same call shape as RecordSetAusgabe, under a different operation name.
            Objekt = fnv_vv(CheckRef(), "Objekt", paramNames, sFelder)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public ReadOnly Property Liste() As Object Implements ILeistungserbringer302.Liste
        Get
            Static paramNames() As String = {}
            Try
                ' No arguments; the result is returned as an Object.
                Liste = fnv_(CheckRef(), "get_Liste", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Feld is passed ByRef and maps to the "rs" pair in fnv_rsvs, so the helper can write back
    ''' into the caller's string. Inside this method the parameter Feld hides the default property
    ''' of the same name.
    ''' </summary>
    Public Function FeldLesen(ByRef Feld As String, ByVal Where As String) As Object Implements ILeistungserbringer302.FeldLesen
        Static paramNames() As String = {"Feld", "Where"}
        Try
            ' Where is passed ByVal as the second String; the result is returned as Object.
            FeldLesen = fnv_rsvs(CheckRef(), "FeldLesen", paramNames, Feld, Where)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public Function FelderLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ILeistungserbringer302.FelderLesen
        Static paramNames() As String = {"Felder", "Where"}
        Try
            ' Felder is sent as an Object, so an array or a single value is passed through without
            ' checking.
            FelderLesen = fnv_vvvs(CheckRef(), "FelderLesen", paramNames, Felder, Where)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public Function RecordSetLesen(ByVal Felder As Object, ByVal Where As String) As Object Implements ILeistungserbringer302.RecordSetLesen
        Static paramNames() As String = {"Felder", "Where"}
        Try
            ' Same arguments and helper as FelderLesen; only the operation name differs.
            RecordSetLesen = fnv_vvvs(CheckRef(), "RecordSetLesen", paramNames, Felder, Where)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public Property AbsolutePosition() As Integer Implements ILeistungserbringer302.AbsolutePosition
        Get
            Static paramNames() As String = {}
            Try
                ' A read-write Integer position that reads through fnl_.
                AbsolutePosition = fnl_(CheckRef(), "get_AbsolutePosition", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As Integer)
            Static paramNames() As String = {"value"}
            Try
                ' The new position is sent through prc_vl with no range check on this side.
                prc_vl(CheckRef(), "put_AbsolutePosition", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public ReadOnly Property BOF() As Boolean Implements ILeistungserbringer302.BOF
        Get
            Static paramNames() As String = {}
            Try
                ' Boolean properties read through fnb_.
                BOF = fnb_(CheckRef(), "get_BOF", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property Count() As Integer Implements ILeistungserbringer302.Count
        Get
            Static paramNames() As String = {}
            Try
                ' Count and RowCount are separate operations, get_Count and get_RowCount, both
                ' returned as Integer.
                Count = fnl_(CheckRef(), "get_Count", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property EOF() As Boolean Implements ILeistungserbringer302.EOF
        Get
            Static paramNames() As String = {}
            Try
                ' Read the same way as BOF, through its own get_EOF operation.
                EOF = fnb_(CheckRef(), "get_EOF", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property LockEdits() As Boolean Implements ILeistungserbringer302.LockEdits
        Get
            Static paramNames() As String = {}
            Try
                ' Read-only here; no setter sends a put_LockEdits.
                LockEdits = fnb_(CheckRef(), "get_LockEdits", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property NameEnvironment() As String Implements ILeistungserbringer302.NameEnvironment
        Get
            Static paramNames() As String = {}
            Try
                ' The three Name properties are String getters with no setters.
                NameEnvironment = fns_(CheckRef(), "get_NameEnvironment", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property NameConnection() As String Implements ILeistungserbringer302.NameConnection
        Get
            Static paramNames() As String = {}
            Try
                ' Same String read, through get_NameConnection.
                NameConnection = fns_(CheckRef(), "get_NameConnection", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property NameRecordSet() As String Implements ILeistungserbringer302.NameRecordSet
        Get
            Static paramNames() As String = {}
            Try
                ' Same String read, through get_NameRecordSet.
                NameRecordSet = fns_(CheckRef(), "get_NameRecordSet", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public Property PercentPosition() As Single Implements ILeistungserbringer302.PercentPosition
        Get
            Static paramNames() As String = {}
            Try
                ' The only Single-typed member, read through fnf_.
                PercentPosition = fnf_(CheckRef(), "get_PercentPosition", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
        Set(ByVal value As Single)
            Static paramNames() As String = {"value"}
            Try
                ' prc_vf sends the Single unchanged; no rounding or range check happens here.
                prc_vf(CheckRef(), "put_PercentPosition", paramNames, value)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Set
    End Property


    Public ReadOnly Property Restartable() As Boolean Implements ILeistungserbringer302.Restartable
        Get
            Static paramNames() As String = {}
            Try
                ' Boolean like BOF and EOF, read through fnb_.
                Restartable = fnb_(CheckRef(), "get_Restartable", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property RowCount() As Integer Implements ILeistungserbringer302.RowCount
        Get
            Static paramNames() As String = {}
            Try
                ' An Integer through fnl_, separate from Count above.
                RowCount = fnl_(CheckRef(), "get_RowCount", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public ReadOnly Property Updatable() As Integer Implements ILeistungserbringer302.Updatable
        Get
            Static paramNames() As String = {}
            Try
                ' Typed Integer and read through fnl_, not Boolean like the flags above, so
                ' callers compare it against numbers.
                Updatable = fnl_(CheckRef(), "get_Updatable", paramNames)
            Catch ex As PCSVBException
                Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
            End Try
        End Get
    End Property


    Public Function NummerZiehen() As Integer Implements ILeistungserbringer302.NummerZiehen
        Static paramNames() As String = {}
        Try
            ' Returns an Integer; the wrapper does not store the number anywhere.
            NummerZiehen = fnl_(CheckRef(), "NummerZiehen", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Function

    Public Sub Edit() Implements ILeistungserbringer302.Edit
        Static paramNames() As String = {}
        Try
            ' Takes no arguments, like Update and Delete.
            prc_(CheckRef(), "Edit", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub AddNew(Optional ByVal nNummer = Nothing) Implements ILeistungserbringer302.AddNew
        Static paramNames() As String = {"nNummer"}
        Try
            ' An omitted nNummer is forwarded as Nothing.
            prc_vv(CheckRef(), "AddNew", paramNames, nNummer)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub Update() Implements ILeistungserbringer302.Update
        Static paramNames() As String = {}
        Try
            ' Sent with no arguments; values set earlier are not re-sent by this wrapper.
            prc_(CheckRef(), "Update", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub Delete() Implements ILeistungserbringer302.Delete
        Static paramNames() As String = {}
        Try
            ' No confirmation step exists here; the call is forwarded directly.
            prc_(CheckRef(), "Delete", paramNames)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub Move(ByVal nZeilen As Integer, Optional ByVal KennungLesen As Object = Nothing) Implements ILeistungserbringer302.Move
        Static paramNames() As String = {"nZeilen", "KennungLesen"}
        Try
            ' The Integer nZeilen maps to the "vl" pair and the optional Object to "vv".
            prc_vlvv(CheckRef(), "Move", paramNames, nZeilen, KennungLesen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub MoveFirst(Optional ByVal KennungLesen = Nothing) Implements ILeistungserbringer302.MoveFirst
        Static paramNames() As String = {"KennungLesen"}
        Try
            ' The four positioning calls below share this shape: one optional Object KennungLesen,
            ' passed through prc_vv.
            prc_vv(CheckRef(), "MoveFirst", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub MoveLast(Optional ByVal KennungLesen = Nothing) Implements ILeistungserbringer302.MoveLast
        Static paramNames() As String = {"KennungLesen"}
        Try
            ' Same shape as MoveFirst.
            prc_vv(CheckRef(), "MoveLast", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub MoveNext(Optional ByVal KennungLesen = Nothing) Implements ILeistungserbringer302.MoveNext
        Static paramNames() As String = {"KennungLesen"}
        Try
            ' Same shape as MoveFirst.
            prc_vv(CheckRef(), "MoveNext", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub MovePrevious(Optional ByVal KennungLesen = Nothing) Implements ILeistungserbringer302.MovePrevious
        Static paramNames() As String = {"KennungLesen"}
        Try
            ' Same shape as MoveFirst.
            prc_vv(CheckRef(), "MovePrevious", paramNames, KennungLesen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    Public Sub Requery(ByVal nZeilen As Integer) Implements ILeistungserbringer302.Requery
        Static paramNames() As String = {"nZeilen"}
        Try
            ' Takes one Integer through prc_vl, the same helper the Integer setters use.
            prc_vl(CheckRef(), "Requery", paramNames, nZeilen)
        Catch ex As PCSVBException
            Throw (New COMException(ex.p_description, &H800A0000 + ex.number))
        End Try
    End Sub

    'COM String Representation
    Public Overrides Property StringRef() As String Implements ILeistungserbringer302.StringRef
        Get
            ' Makes no remote call and uses no CheckRef() or error mapping; the override exists so
            ' the interface member points at the base implementation.
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            ' The value is stored by the base class, and this class adds no logic around it.
            MyBase.StringRef = Value
        End Set
    End Property

    'COM DestoryOnRelease
    Public Overrides Property NoDestroy() As Boolean Implements ILeistungserbringer302.NoDestroy
        Get
            ' Like StringRef, it only forwards to the base class so that the interface can expose
            ' it.
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            ' The setter also goes straight to the base class.
            MyBase.NoDestroy = Value
        End Set
    End Property

    ''' <summary>
    ''' Recordtyp für die Lese- und Schreibmethoden
    ''' </summary>
    <Serializable()> _
    <ComVisible(False)> _
    Public Structure Record
        ''' <summary>
        ''' Holds the number that the read call returns; RecordSchreiben does not send it.
        ''' </summary>
        Public nNummer As Integer
        ''' <summary>
        ''' The String fields from here to sRechnungsArt follow the read call's parameter order,
        ''' which RecordLesen fills by index.
        ''' </summary>
        Public sIK As String
        Public sName As String
        Public sStraße As String
        Public sPLZ As String
        Public sOrt As String
        Public sTelefon As String
        Public sHinweis As String
        Public sAnsprechpartner As String
        Public sAnsprechpartnerDirektruf As String
        Public sAnsprechpartnerTelefon As String
        Public sAnsprechpartnerFax As String
        Public sAnsprechpartnerVertreter As String
        ''' <summary>
        ''' An Integer, matching the KrankenhausNr property type.
        ''' </summary>
        Public lKrankenhausNr As Integer
        Public sAbrechnungsCode As String
        Public sTarifKennzeichen As String
        Public sRechnungsArt As String
        ''' <summary>
        ''' Kept as Object because RecordLesen copies it without conversion.
        ''' </summary>
        Public vNachrichten As Object
    End Structure

    ''' <summary>
    ''' Objekt lesen
    ''' </summary>
    ''' <returns>Recordtyp</returns>
    <ComVisible(False)> _
    Public Function RecordLesen() As Record
        ' p(17) declares 18 elements, indices 0 to 17, all Object and starting as Nothing; that is
        ' one for each parameter of the read call.
        Dim p(17)
        ' Array elements passed ByRef are updated in place, so p(k) receives the k-th output; an
        ' error leaves this method as a COMException.
        Leistungserbringer302Lesen(p(0), p(1), p(2), p(3), p(4), p(5), p(6), p(7), p(8), p(9), p(10), p(11), p(12), p(13), p(14), p(15), p(16), p(17))
        ' Convert.ToInt32(Nothing) gives 0 and Convert.ToString(Nothing) gives an empty string. A
        ' value such as "12" converts to 12, but a non-numeric string throws FormatException,
        ' which is not mapped to a COMException.
        Return New Record() With {
            .nNummer = Convert.ToInt32(p(0)),
            .sIK = Convert.ToString(p(1)),
            .sName = Convert.ToString(p(2)),
            .sStraße = Convert.ToString(p(3)),
            .sPLZ = Convert.ToString(p(4)),
            .sOrt = Convert.ToString(p(5)),
            .sTelefon = Convert.ToString(p(6)),
            .sHinweis = Convert.ToString(p(7)),
            .sAnsprechpartner = Convert.ToString(p(8)),
            .sAnsprechpartnerDirektruf = Convert.ToString(p(9)),
            .sAnsprechpartnerTelefon = Convert.ToString(p(10)),
            .sAnsprechpartnerFax = Convert.ToString(p(11)),
            .sAnsprechpartnerVertreter = Convert.ToString(p(12)),
            .lKrankenhausNr = Convert.ToInt32(p(13)),
            .sAbrechnungsCode = Convert.ToString(p(14)),
            .sTarifKennzeichen = Convert.ToString(p(15)),
            .sRechnungsArt = Convert.ToString(p(16)),
            .vNachrichten = p(17)
            }
    End Function

    ''' <summary>
    ''' Objekt schreiben
    ''' </summary>
    ''' <param name="r">Objekt</param>
    <ComVisible(False)> _
    Public Sub RecordSchreiben(ByVal r As Record)
        ' r is a ByVal copy of the structure, so nothing the call does can change the caller's
        ' Record.
        Dim o = r.sIK
        ' Arguments are positional and all typed Object, so a swapped pair would compile and send
        ' values under the wrong names. r.nNummer is never sent.
        Leistungserbringer302Schreiben(o, r.sName, r.sStraße, r.sPLZ, r.sOrt, r.sTelefon, r.sHinweis, _
                                       r.sAnsprechpartner, r.sAnsprechpartnerDirektruf, _
                                       r.sAnsprechpartnerTelefon, _
                                       r.sAnsprechpartnerFax, _
                                       r.sAnsprechpartnerVertreter, _
                                       r.lKrankenhausNr, r.sAbrechnungsCode, _
                                       r.sTarifKennzeichen, _
                                       r.sRechnungsArt, r.vNachrichten)
    End Sub

End Class
