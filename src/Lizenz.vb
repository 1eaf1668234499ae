' Exposes a COM-visible client object whose license properties and methods are all answered by a
' remote object, not computed locally. Each such member passes ClntOrbHelper the reference from
' CheckRef, the remote member name and a cached array of parameter names, then the argument
' values. Property getters use the member name prefixed with "get_", and methods use the bare
' name. Only PCSVBException failures are turned into COMException; any other exception passes
' through unchanged. The object keeps no state of its own beyond what IXRORIOObject holds.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices
Imports VBDataObject = System.Collections.Specialized.NameValueCollection
Imports IXRORIOComProxy
Imports IXRORIOComUtils.Common
''' <summary>
''' The fixed Guid and ProgId let COM clients create this class by name. ClassInterfaceType.None
''' with ComDefaultInterface means COM callers see only the members declared on ILizenz.
''' </summary>
<Guid("21BBA7A5-6F4D-531C-BF7C-8B5C9FFD3F07"), ComVisible(true), ProgId("PriteRia.Lizenz"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(ILizenz))>
Public NotInheritable Class Lizenz
    Inherits IXRORIOObject
    Implements ILizenz
    ''' <summary>
    ''' Type identifier returned by getId, written in the IDL:module/interface:version form.
    ''' </summary>
    Private Const sTypeId As String = "IDL:IXRORIO/Lizenz:1.0"
    ''' <summary>
    ''' Class name handed to the base class through the ClassName property.
    ''' </summary>
    Private Const _sClassName As String = "Lizenz"
    ''' <summary>
    ''' Parameterless constructor, which COM creation through the ProgId needs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub 
    ''' <summary>
    ''' Returns the constant type identifier so the base class can tell which remote type this
    ''' wrapper stands for.
    ''' </summary>
    Public Overrides Function getId() As String
        Return sTypeId
    End Function 
    Protected Overrides ReadOnly Property ClassName() As String
        Get
            Return _sClassName
        End Get
    End Property 
    
    ' Properties
    Public ReadOnly Property Version() As String Implements ILizenz.Version
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForVersion
            Static s As String() = New String() {}
            ' The Static array is created once per instance and reused on every read. It is empty
            ' here because the getter takes no parameters.
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_Version", s)
            Catch excp As PCSVBException
                ' &H800A0000 plus the error number builds a VB-style HRESULT whose low word
                ' carries the number. For example, error 13 becomes &H800A000D, which a classic VB
                ' client reads back as Err.Number 13. The description text is kept.
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try 
            'InterfaceGen: End Custom Code - CustomPropertiesForVersion
        End Get
    End Property 
    
    Public ReadOnly Property VersionDatum() As String Implements ILizenz.VersionDatum
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForVersionDatum

            Static s As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_VersionDatum", s)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomPropertiesForVersionDatum 
        End Get
    End Property 
    
    Public ReadOnly Property EinrichtungsTyp() As String Implements ILizenz.EinrichtungsTyp
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForEinrichtungsTyp

            Static s As String() = New String() {}
            Try
                Return ClntOrbHelper.fns_(Me.CheckRef(), "get_EinrichtungsTyp", s)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomPropertiesForEinrichtungsTyp 
        End Get
    End Property 
    
    ''' <summary>
    ''' Uses fnv_ instead of fns_ because the result is returned as Object rather than String, so
    ''' the caller must check what it actually receives.
    ''' </summary>
    Public ReadOnly Property Lizenzen() As Object Implements ILizenz.Lizenzen
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForLizenzen

            Static s As String() = New String() {}
            Try
                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_Lizenzen", s)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomPropertiesForLizenzen 
        End Get
    End Property 
    
    ' Methoden
    Public Function IsLizenz(ByVal sLizenz As String, Optional ByVal sIK As Object = Nothing, Optional ByVal bTest As Object = Nothing) As Boolean Implements ILizenz.IsLizenz
        'InterfaceGen: Begin Custom Code - CustomMethodsForIsLizenz

        Static s As String() = New String() {"sLizenz", "sIK", "bTest"}
        ' The names must stay in the same order as the values passed after them: sLizenz, sIK,
        ' bTest. Renaming or reordering a parameter means changing this array to match.
        Try
            ' If the caller omits sIK or bTest, they are passed on as Nothing. The helper's name
            ' suffix differs from the property helpers, so keep it paired with this parameter list
            ' when changing arguments.
            Return ClntOrbHelper.fnb_vsvvvv(Me.CheckRef(), "IsLizenz", s, sLizenz, sIK, bTest)
        Catch excp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
        End Try
        'InterfaceGen: End Custom Code - CustomMethodsForIsLizenz 
    End Function 
    
    ''' <summary>
    ''' Marked Default, so a client can index the object directly, for example obj(sIK, bTest, v).
    ''' Although this is a parameterized property, it is still sent as "get_IsIKLizenz" like the
    ''' other getters.
    ''' </summary>
    Default Public ReadOnly Property IsIKLizenz(ByVal sIK As String, ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean Implements ILizenz.IsIKLizenz
        Get
            'InterfaceGen: Begin Custom Code - CustomMethodsForIsIKLizenz

            Static s As String() = New String() {"sIK", "bTest", "vGesetzesVorlage"}
            Try
                Return ClntOrbHelper.fnb_vsvbvv(Me.CheckRef(), "get_IsIKLizenz", s, sIK, bTest, vGesetzesVorlage)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomMethodsForIsIKLizenz
        End Get
    End Property 
    
    ''' <summary>
    ''' Same pattern as IsIKLizenz without the sIK argument. The name array holds two entries in the
    ''' order bTest, vGesetzesVorlage.
    ''' </summary>
    Public ReadOnly Property IsGVLizenz(ByVal bTest As Boolean, ByVal vGesetzesVorlage As Object) As Boolean Implements ILizenz.IsGVLizenz
        Get
            'InterfaceGen: Begin Custom Code - CustomMethodsForIsGVLizenz

            Static s As String() = New String() {"bTest", "vGesetzesVorlage"}
            Try
                Return ClntOrbHelper.fnb_vbvv(Me.CheckRef(), "get_IsGVLizenz", s, bTest, vGesetzesVorlage)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomMethodsForIsGVLizenz 
        End Get
    End Property 
    
    
    ' Properties
    Public ReadOnly Property RecordSet() As Object Implements ILizenz.RecordSet
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForRecordSet

            Static s As String() = New String() {}
            ' The value comes back as Object from the remote "get_RecordSet" call and is not
            ' inspected here.
            Try
                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_RecordSet", s)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomPropertiesForRecordSet 
        End Get
    End Property 
    
    Public ReadOnly Property Objekt() As Object Implements ILizenz.Objekt
        Get
            'InterfaceGen: Begin Custom Code - CustomPropertiesForObjekt

            Static s As String() = New String() {}
            Try
                Return ClntOrbHelper.fnv_(Me.CheckRef(), "get_Objekt", s)
            Catch excp As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
            End Try
            'InterfaceGen: End Custom Code - CustomPropertiesForObjekt 
        End Get
    End Property 
    
    ' Methoden
    Public Function NutzerBereich() As String Implements ILizenz.NutzerBereich
        'InterfaceGen: Begin Custom Code - CustomMethodsForNutzerBereich

        Static s As String() = New String() {}
        ' As a method rather than a property, this is sent under its bare name without the "get_"
        ' prefix. The empty name array matches its lack of parameters.
        Try
            Return ClntOrbHelper.fns_(Me.CheckRef(), "NutzerBereich", s)
        Catch excp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
        End Try
        'InterfaceGen: End Custom Code - CustomMethodsForNutzerBereich 
    End Function 
    
    Public Function NutzArt() As String Implements ILizenz.NutzArt
        'InterfaceGen: Begin Custom Code - CustomMethodsForNutzArt

        Static s As String() = New String() {}
        Try
            Return ClntOrbHelper.fns_(Me.CheckRef(), "NutzArt", s)
        Catch excp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
        End Try
        'InterfaceGen: End Custom Code - CustomMethodsForNutzArt 
    End Function 
    
    Public Function ProduktArt() As String Implements ILizenz.ProduktArt
        'InterfaceGen: Begin Custom Code - CustomMethodsForProduktArt

        Static s As String() = New String() {}
        Try
            Return ClntOrbHelper.fns_(Me.CheckRef(), "ProduktArt", s)
        Catch excp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
        End Try
        'InterfaceGen: End Custom Code - CustomMethodsForProduktArt 
    End Function 
    
    Public Function ProduktKennung() As String Implements ILizenz.ProduktKennung
        'InterfaceGen: Begin Custom Code - CustomMethodsForProduktKennung

        Static s As String() = New String() {}
        Try
            Return ClntOrbHelper.fns_(Me.CheckRef(), "ProduktKennung", s)
        Catch excp As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(excp.p_description, &H800A0000 + excp.number)
        End Try
        'InterfaceGen: End Custom Code - CustomMethodsForProduktKennung 
    End Function 
    
    ''' <summary>
    ''' Only forwards to the base class. The override exists so the base implementation can be
    ''' exposed as ILizenz.StringRef to COM callers.
    ''' </summary>
    Public Overrides Property StringRef() As String Implements ILizenz.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal value As String)
            MyBase.StringRef = value
        End Set
    End Property 
    
    ''' <summary>
    ''' Forwards to the base class so that NoDestroy appears on ILizenz. Its effect is decided
    ''' entirely by IXRORIOObject.
    ''' </summary>
    Public Overrides Property NoDestroy() As Boolean Implements ILizenz.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal value As Boolean)
            MyBase.NoDestroy = value
        End Set
    End Property 
    
End Class
