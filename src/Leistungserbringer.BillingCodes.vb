' Exposes a group of billing-related values of Leistungserbringer as properties, each of which
' forwards its read or write to a remote object through ClntOrbHelper, using Me.CheckRef as the
' target. No value is cached here, so every access is a remote call. Each accessor names its
' remote operation by putting "get_" or "put_" before the property name. It also passes a fixed
' list of parameter names and picks the helper that matches the property's type. Any
' PCSVBException from the helper is rethrown as a COMException, so COM callers receive an HRESULT
' instead of the library's own exception type.
Imports System.Runtime.InteropServices


Partial Public NotInheritable Class Leistungserbringer
  Inherits IXRORIOObject
  Implements ILeistungserbringer

#Region "Auto generated Properties"

#Region "Property AnsprechpartnerVertreter"
                
        
  ''' <summary>
  ''' AnsprechpartnerVertreter is read from and written to the remote object on each access, so two
  ''' reads in a row can differ if the remote side changes the value in between.
  ''' </summary>
  Public Property AnsprechpartnerVertreter() As String
  Get
    
    ' A Static local in an instance accessor is built once per object and then reused. Getters
    ' send no arguments, so their name list stays empty.
    Static m_parameters() As String = {}
    Try
      ' The operation name string must match the remote side exactly. Renaming the property
      ' without changing this string would make the call name an operation that may not exist.
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_AnsprechpartnerVertreter", m_parameters)
    Catch ex As PCSVBException
      ' The HRESULT is formed by adding the PCSVBException number to -2146828288, which is
      ' 0x800A0000. For example, number 5 gives -2146828283, that is 0x800A0005. The description
      ' text is carried over unchanged. Exceptions of any other type are not caught here and pass
      ' through as they are.
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    ' The single name "value" pairs with the one argument given to prc_vs after the array. A
    ' setter that sent more arguments would need one name per argument here.
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_AnsprechpartnerVertreter", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property KrankenhausNr"
                
        
  ''' <summary>
  ''' KrankenhausNr is an Integer, so its getter and setter use fnl_ and prc_vl rather than the
  ''' string helpers used by most properties in this file.
  ''' </summary>
  Public Property KrankenhausNr() As Integer
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fnl_(Me.CheckRef, "get_KrankenhausNr", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As Integer)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vl(Me.CheckRef, "put_KrankenhausNr", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property NachrichtenFilter"
                
        
  ''' <summary>
  ''' NachrichtenFilter is typed Object, so any value passes through fnv_ and prc_vv. Nothing on
  ''' this side checks what it contains.
  ''' </summary>
  Public Property NachrichtenFilter() As Object
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fnv_(Me.CheckRef, "get_NachrichtenFilter", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As Object)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vv(Me.CheckRef, "put_NachrichtenFilter", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property AbrechnungsCode"
                
        
  ''' <summary>
  ''' AbrechnungsCode, Tarifkennzeichen and Rechnungsart each have variants suffixed 105 and 300
  ''' further down. Each variant has its own remote operation and is read and written separately
  ''' from the unsuffixed one.
  ''' </summary>
  Public Property AbrechnungsCode() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_AbrechnungsCode", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_AbrechnungsCode", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property Tarifkennzeichen"
                
        
  Public Property Tarifkennzeichen() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_Tarifkennzeichen", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_Tarifkennzeichen", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property Rechnungsart"
                
        
  Public Property Rechnungsart() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_Rechnungsart", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_Rechnungsart", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property AbrechnungsCode105"
                
        
  Public Property AbrechnungsCode105() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_AbrechnungsCode105", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_AbrechnungsCode105", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property TarifKennzeichen105"
                
        
  ''' <summary>
  ''' The operation names keep the property's exact casing. For example, "get_TarifKennzeichen105"
  ''' has a capital K while "get_Tarifkennzeichen" has a lower-case k, so changing casing in either
  ''' place can break the match.
  ''' </summary>
  Public Property TarifKennzeichen105() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_TarifKennzeichen105", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_TarifKennzeichen105", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property RechnungsArt105"
                
        
  Public Property RechnungsArt105() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_RechnungsArt105", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_RechnungsArt105", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property Zertifikat"
                
        
  ''' <summary>
  ''' Zertifikat has only a getter, so no put_ operation is ever called for it, and assigning to it
  ''' does not compile.
  ''' </summary>
  Public ReadOnly Property Zertifikat() As Object
  Get
    
    Static m_parameters() As String = {}
    Try
      ' The certificate comes back through fnv_ as a plain Object. Callers must cast it to
      ' whatever type the remote side returns.
      Return ClntOrbHelper.fnv_(Me.CheckRef, "get_Zertifikat", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  
  End Get
  End Property
#End Region

#Region "Property AbrechnungsCode300"
                
        
  Public Property AbrechnungsCode300() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_AbrechnungsCode300", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_AbrechnungsCode300", m_parameters, value)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#Region "Property TarifKennzeichen300"
                
        
  ''' <summary>
  ''' TarifKennzeichen300 follows the same string get/put pattern through fns_ and prc_vs as the
  ''' other 300 variant above it.
  ''' </summary>
  Public Property TarifKennzeichen300() As String
  Get
    
    Static m_parameters() As String = {}
    Try
      Return ClntOrbHelper.fns_(Me.CheckRef, "get_TarifKennzeichen300", m_parameters)
    Catch ex As PCSVBException
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Get
  Set(value As String)
    
    Static m_parameters() As String = {"value"}
    Try
      ClntOrbHelper.prc_vs(Me.CheckRef, "put_TarifKennzeichen300", m_parameters, value)
    Catch ex As PCSVBException
      ' A failure in a setter is translated with the same formula as a failure in a getter. The
      ' HRESULT alone therefore does not show whether a read or a write failed; only the
      ' description text might.
      Throw New COMException(ex.p_description, (-2146828288 + ex.number))
    End Try
  End Set
  End Property
#End Region

#End Region 'Auto generated Properties

End Class
