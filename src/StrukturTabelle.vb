' Exposes a COM object whose read-only properties and db lookup functions each forward to CheckRef
' under a fixed literal operation name and hand back whatever that call yields as an Object.
' Property getters call fnv_ with an empty parameter-name array. The db functions call fnv_vv with
' the single name "nNummer" and the caller's value. OpenObject and CloseObject go through prc_vs
' and prc_. The class keeps no state of its own beyond two constants, delegates StringRef and
' NoDestroy to the PCSObject base, and turns every PCSVBException into a COMException whose
' HRESULT is -2146828288 plus the error's Number.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
<ComVisible(True), Guid("66D7AC5B-01A0-5CBC-A6FB-D751FC0243A9"), ProgId("PriteRia.StrukturTabelle"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IStrukturTabelle))> Public NotInheritable Class StrukturTabelle
	Inherits PCSObject
	Implements IStrukturTabelle

    ''' <summary>
    ''' Returned unchanged by getId; as a Const it is the same for every instance and cannot be
    ''' altered at run time.
    ''' </summary>
    Private Const sTypeId As String = "IDL:PCS/StrukturTabelle:1.0"
    ''' <summary>
    ''' Backs the ClassName override; it is a literal kept in step with the class name by hand, so
    ''' renaming the class does not update it.
    ''' </summary>
    Private Const _sClassName As String = "StrukturTabelle"

    ''' <summary>
    ''' Uses the VB function-name assignment form: the value stored in getId is what the function
    ''' returns when it reaches End Function.
    ''' </summary>
    Public Overrides Function getId() As String
        getId = sTypeId
    End Function


    ''' <summary>
    ''' Lets PCSObject-level code obtain this type's name through the protected override without
    ''' knowing the concrete class.
    ''' </summary>
    Protected Overrides ReadOnly Property ClassName As String
        Get
            Return _sClassName
        End Get
    End Property
    ''' <summary>
    ''' Each read goes back to CheckRef and nothing is cached in this class, so every read repeats
    ''' the forwarded call. The same holds for every getter below.
    ''' </summary>
    Public ReadOnly Property GesetzesVorlage() As Object Implements IStrukturTabelle.GesetzesVorlage
        Get
            ' A Static local in an instance member is created once per instance on its first use
            ' and reused afterwards, so the empty name array is not rebuilt on each read. Every
            ' member in this class follows the same pattern.
            Static parrParameterNames() As String = New String() {}
            Try
                ' Assigning to the property name sets the getter's return value. The result of
                ' fnv_ is returned as an Object with no conversion, so callers must cast it
                ' themselves. It is this literal string, not the property name, that decides which
                ' operation is called.
                GesetzesVorlage = (CheckRef.fnv_("get_GesetzesVorlage", parrParameterNames))
            Catch ex As PCSVBException
                ' Only PCSVBException is translated; any other exception leaves the getter
                ' unchanged. -2146828288 is &H800A0000, the base HRESULT used for Visual Basic
                ' error numbers. A PCSVBException with Number 5 therefore surfaces to COM as
                ' -2146828283 (&H800A0005) with the same description. The number stays inside the
                ' low 16 bits only while it lies between 0 and 65535.
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The operation name passed below is spelled with "ue" where the property name has an umlaut,
    ''' so that string must keep its own spelling even if the property is renamed.
    ''' </summary>
    Public ReadOnly Property Prüfverfahren() As Object Implements IStrukturTabelle.Prüfverfahren
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                Prüfverfahren = (CheckRef.fnv_("get_Pruefverfahren", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Same forwarding pattern as above. A typo in the literal operation name is not caught by the
    ''' compiler and only shows up when the call is made.
    ''' </summary>
    Public ReadOnly Property NachrichtenGruppenTyp() As Object Implements IStrukturTabelle.NachrichtenGruppenTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenGruppenTyp = (CheckRef.fnv_("get_NachrichtenGruppenTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try

        End Get
    End Property
    ''' <summary>
    ''' The Zuordnung getters forward to their own operation names. They share nothing with the
    ''' getter of the same base name apart from the pattern.
    ''' </summary>
    Public ReadOnly Property NachrichtenGruppenTypZuordnung() As Object Implements IStrukturTabelle.NachrichtenGruppenTypZuordnung
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenGruppenTypZuordnung = (CheckRef.fnv_("get_NachrichtenGruppenTypZuordnung", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The four NachrichtenTyp getters from here on differ only in the literal they pass. A
    ''' mismatch between that literal and the interface member would compile and call a different
    ''' operation.
    ''' </summary>
    Public ReadOnly Property NachrichtenTyp() As Object Implements IStrukturTabelle.NachrichtenTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenTyp = (CheckRef.fnv_("get_NachrichtenTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Returns the forwarded result as it stands; whether it is Nothing, a collection or a single
    ''' object is decided entirely by fnv_.
    ''' </summary>
    Public ReadOnly Property NachrichtenTypVariante() As Object Implements IStrukturTabelle.NachrichtenTypVariante
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenTypVariante = (CheckRef.fnv_("get_NachrichtenTypVariante", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' VariantenVorgabe getters follow the same path; none of them takes arguments, so the empty
    ''' name array matches the zero values passed.
    ''' </summary>
    Public ReadOnly Property NachrichtenTypVariantenVorgabe() As Object Implements IStrukturTabelle.NachrichtenTypVariantenVorgabe
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenTypVariantenVorgabe = (CheckRef.fnv_("get_NachrichtenTypVariantenVorgabe", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property NachrichtenTypZuordnung() As Object Implements IStrukturTabelle.NachrichtenTypZuordnung
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                NachrichtenTypZuordnung = (CheckRef.fnv_("get_NachrichtenTypZuordnung", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The ReferenzFeldTyp and ReferenzObjektTyp getters each forward one call and return its
    ''' result untouched.
    ''' </summary>
    Public ReadOnly Property ReferenzFeldTyp() As Object Implements IStrukturTabelle.ReferenzFeldTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                ReferenzFeldTyp = (CheckRef.fnv_("get_ReferenzFeldTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property ReferenzObjektTyp() As Object Implements IStrukturTabelle.ReferenzObjektTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                ReferenzObjektTyp = (CheckRef.fnv_("get_ReferenzObjektTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Forwarded like the other getters, and any PCSVBException it raises is converted with the
    ''' same HRESULT rule.
    ''' </summary>
    Public ReadOnly Property RegelnFachverfahren() As Object Implements IStrukturTabelle.RegelnFachverfahren
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                RegelnFachverfahren = (CheckRef.fnv_("get_RegelnFachverfahren", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The SegmentGruppenTyp getters mirror the NachrichtenTyp group: base type, Variante,
    ''' VariantenVorgabe and Zuordnung, each with its own literal.
    ''' </summary>
    Public ReadOnly Property SegmentGruppenTyp() As Object Implements IStrukturTabelle.SegmentGruppenTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentGruppenTyp = (CheckRef.fnv_("get_SegmentGruppenTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentGruppenTypVariante() As Object Implements IStrukturTabelle.SegmentGruppenTypVariante
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentGruppenTypVariante = (CheckRef.fnv_("get_SegmentGruppenTypVariante", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentGruppenTypVariantenVorgabe() As Object Implements IStrukturTabelle.SegmentGruppenTypVariantenVorgabe
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentGruppenTypVariantenVorgabe = (CheckRef.fnv_("get_SegmentGruppenTypVariantenVorgabe", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentGruppenTypZuordnung() As Object Implements IStrukturTabelle.SegmentGruppenTypZuordnung
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentGruppenTypZuordnung = (CheckRef.fnv_("get_SegmentGruppenTypZuordnung", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The SegmentTyp getters repeat the pattern once more; each read is a fresh forwarded call.
    ''' </summary>
    Public ReadOnly Property SegmentTyp() As Object Implements IStrukturTabelle.SegmentTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentTyp = (CheckRef.fnv_("get_SegmentTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentTypVariante() As Object Implements IStrukturTabelle.SegmentTypVariante
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentTypVariante = (CheckRef.fnv_("get_SegmentTypVariante", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentTypVariantenVorgabe() As Object Implements IStrukturTabelle.SegmentTypVariantenVorgabe
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentTypVariantenVorgabe = (CheckRef.fnv_("get_SegmentTypVariantenVorgabe", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The SegmentFeldTyp getters have no Variante forms, only the base type and its Zuordnung.
    ''' </summary>
    Public ReadOnly Property SegmentFeldTyp() As Object Implements IStrukturTabelle.SegmentFeldTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentFeldTyp = (CheckRef.fnv_("get_SegmentFeldTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    Public ReadOnly Property SegmentFeldTypZuordnung() As Object Implements IStrukturTabelle.SegmentFeldTypZuordnung
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                SegmentFeldTypZuordnung = (CheckRef.fnv_("get_SegmentFeldTypZuordnung", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The Object return type on both this class and IStrukturTabelle means no typed contract is
    ''' enforced at compile time for what comes back.
    ''' </summary>
    Public ReadOnly Property VerfahrensKennung() As Object Implements IStrukturTabelle.VerfahrensKennung
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                VerfahrensKennung = (CheckRef.fnv_("get_VerfahrensKennung", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' This is the last of the parameterless getters. Each has a db counterpart below whose
    ''' operation name drops the "get_" prefix.
    ''' </summary>
    Public ReadOnly Property VersandEinheitsTyp() As Object Implements IStrukturTabelle.VersandEinheitsTyp
        Get
            Static parrParameterNames() As String = New String() {}
            Try
                VersandEinheitsTyp = (CheckRef.fnv_("get_VersandEinheitsTyp", parrParameterNames))
            Catch ex As PCSVBException
                Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Every db function takes one value, nNummer, typed Object and passed ByVal. No check is made
    ''' here, so Nothing, a string or a number is handed to fnv_vv exactly as received.
    ''' </summary>
    Public Function dbGesetzesVorlage(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbGesetzesVorlage
        ' Holds one name for the one value passed to fnv_vv. A parameter added to the signature
        ' would need both a new entry here and a new argument, in the same order.
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            ' Unlike the getters, the operation name carries no "get_" prefix and is the member's
            ' own name. The only exception is the "ue" spelling in dbPruefverfahren.
            dbGesetzesVorlage = (CheckRef.fnv_vv("dbGesetzesVorlage", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            ' The same PCSVBException-to-COMException translation as the getters, so a COM caller
            ' sees one HRESULT scheme whether a property or a db function fails.
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The literal below uses "ue" for the umlaut, matching the spelling used by the Prüfverfahren
    ''' getter rather than this member's name.
    ''' </summary>
    Public Function dbPrüfverfahren(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbPrüfverfahren
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbPrüfverfahren = (CheckRef.fnv_vv("dbPruefverfahren", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' This one and each later db function differ only in their literal, so adding a lookup means
    ''' copying this shape and changing that string.
    ''' </summary>
    Public Function dbNachrichtenGruppenTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenGruppenTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenGruppenTyp = (CheckRef.fnv_vv("dbNachrichtenGruppenTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbNachrichtenGruppenTypZuordnung(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenGruppenTypZuordnung
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenGruppenTypZuordnung = (CheckRef.fnv_vv("dbNachrichtenGruppenTypZuordnung", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The value is not converted before forwarding; a caller passing a string such as "12" sends a
    ''' string, not the number 12.
    ''' </summary>
    Public Function dbNachrichtenTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenTyp = (CheckRef.fnv_vv("dbNachrichtenTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbNachrichtenTypVariante(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenTypVariante
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenTypVariante = (CheckRef.fnv_vv("dbNachrichtenTypVariante", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbNachrichtenTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenTypVariantenVorgabe
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenTypVariantenVorgabe = (CheckRef.fnv_vv("dbNachrichtenTypVariantenVorgabe", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The result is returned as an Object with no conversion; an empty or missing entry comes back
    ''' as whatever fnv_vv produces for it.
    ''' </summary>
    Public Function dbNachrichtenTypZuordnung(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbNachrichtenTypZuordnung
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbNachrichtenTypZuordnung = (CheckRef.fnv_vv("dbNachrichtenTypZuordnung", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbReferenzFeldTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbReferenzFeldTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbReferenzFeldTyp = (CheckRef.fnv_vv("dbReferenzFeldTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbReferenzObjektTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbReferenzObjektTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbReferenzObjektTyp = (CheckRef.fnv_vv("dbReferenzObjektTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbRegelnFachverfahren(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbRegelnFachverfahren
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbRegelnFachverfahren = (CheckRef.fnv_vv("dbRegelnFachverfahren", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The SegmentGruppenTyp lookups mirror the getter group above, one db function per getter.
    ''' </summary>
    Public Function dbSegmentGruppenTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentGruppenTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentGruppenTyp = (CheckRef.fnv_vv("dbSegmentGruppenTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentGruppenTypVariante(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentGruppenTypVariante
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentGruppenTypVariante = (CheckRef.fnv_vv("dbSegmentGruppenTypVariante", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentGruppenTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentGruppenTypVariantenVorgabe
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentGruppenTypVariantenVorgabe = (CheckRef.fnv_vv("dbSegmentGruppenTypVariantenVorgabe", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentGruppenTypZuordnung(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentGruppenTypZuordnung
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentGruppenTypZuordnung = (CheckRef.fnv_vv("dbSegmentGruppenTypZuordnung", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The SegmentTyp lookups forward the same way and raise the same translated COMException on
    ''' failure.
    ''' </summary>
    Public Function dbSegmentTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentTyp = (CheckRef.fnv_vv("dbSegmentTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentTypVariante(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentTypVariante
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentTypVariante = (CheckRef.fnv_vv("dbSegmentTypVariante", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentTypVariantenVorgabe(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentTypVariantenVorgabe
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentTypVariantenVorgabe = (CheckRef.fnv_vv("dbSegmentTypVariantenVorgabe", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' The SegmentFeldTyp lookups have no Variante forms, matching their getters.
    ''' </summary>
    Public Function dbSegmentFeldTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentFeldTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentFeldTyp = (CheckRef.fnv_vv("dbSegmentFeldTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    Public Function dbSegmentFeldTypZuordnung(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbSegmentFeldTypZuordnung
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbSegmentFeldTypZuordnung = (CheckRef.fnv_vv("dbSegmentFeldTypZuordnung", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' This function comes before dbVerfahrensKennung, the reverse of the getter order. With
    ''' ClassInterfaceType.None, COM layout follows IStrukturTabelle, not member order here.
    ''' </summary>
    Public Function dbVersandEinheitsTyp(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbVersandEinheitsTyp
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbVersandEinheitsTyp = (CheckRef.fnv_vv("dbVersandEinheitsTyp", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' This is the last db lookup and uses the same single-name array and forwarding as the others.
    ''' </summary>
    Public Function dbVerfahrensKennung(ByVal nNummer As Object) As Object Implements IStrukturTabelle.dbVerfahrensKennung
        Static parrParameterNames() As String = New String() {"nNummer"}
        Try
            dbVerfahrensKennung = (CheckRef.fnv_vv("dbVerfahrensKennung", parrParameterNames, nNummer))
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Function
    ''' <summary>
    ''' Sends the session identifier as a String through prc_vs. As a Sub it returns nothing, so a
    ''' failure shows only as the translated COMException.
    ''' </summary>
    Public Sub OpenObject(ByVal sSessionId As String) Implements IStrukturTabelle.OpenObject
        ' The one name here pairs with the single sSessionId value passed after it.
        Static parrParameterNames() As String = New String() {"sSessionId"}
        Try
            CheckRef.prc_vs("OpenObject", parrParameterNames, sSessionId)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub
    ''' <summary>
    ''' Sends no arguments through prc_. This class keeps no open or closed flag, so nothing here
    ''' prevents a call before OpenObject or a second call after closing; the forwarded call alone
    ''' decides the outcome.
    ''' </summary>
    Public Sub CloseObject() Implements IStrukturTabelle.CloseObject
        Static parrParameterNames() As String = New String() {}
        Try
            ' The empty name array matches the empty argument list, as in the getters.
            CheckRef.prc_("CloseObject", parrParameterNames)
        Catch ex As PCSVBException
            Throw New System.Runtime.InteropServices.COMException(ex.p_description, -2146828288 + ex.Number)
        End Try
    End Sub

    ''' <summary>
    ''' Overridden only to delegate to MyBase. A VB class can satisfy an Implements clause only with
    ''' a member it declares itself, so this re-declaration is what maps IStrukturTabelle.StringRef
    ''' onto the inherited behaviour.
    ''' </summary>
    Public Overrides Property StringRef As String Implements IStrukturTabelle.StringRef
        Get
            Return MyBase.StringRef
        End Get
        Set(ByVal Value As String)
            MyBase.StringRef = Value
        End Set
    End Property

    ''' <summary>
    ''' The same delegation as StringRef. The value is stored and read by the base class, so setting
    ''' it through the COM interface has the same effect as setting it on PCSObject directly.
    ''' </summary>
    Public Overrides Property NoDestroy As Boolean Implements IStrukturTabelle.NoDestroy
        Get
            Return MyBase.NoDestroy
        End Get
        Set(ByVal Value As Boolean)
            MyBase.NoDestroy = Value
        End Set
    End Property
End Class
