' Client-side COM proxy for a remote directory object (Verzeichnis): every operation forwards its
' arguments to a PriteRia.ClntOrbHelper routine, together with CheckRef, the remote operation name
' and an array of argument names. The helper's return value, if any, is passed back to the caller
' unchanged. A PCSVBException from any call is turned into a COMException, so COM callers see
' VB-style error codes. StringRef and NoDestroy only delegate to IXRORIOObject.
Imports System.Runtime.InteropServices
''' <summary>
''' ClassInterfaceType.None with ComDefaultInterface makes IVerzeichnis the only interface COM
''' clients see, while the fixed Guid and ProgId identify the registered class, so changing any of
''' them breaks existing COM callers.
''' </summary>
<ComVisible(True), Guid("9F3BACD2-F378-517B-91DC-BDAB9156FD07"), ProgId("PriteRia.Verzeichnis"), ClassInterface(ClassInterfaceType.None), ComDefaultInterface(GetType(IVerzeichnis))> _
Public NotInheritable Class Verzeichnis
	Inherits IXRORIOObject
	Implements IVerzeichnis
	
	''' <summary>
	''' Type id returned by getId.
	''' </summary>
	Private Const sTypeId As String = "IDL:IXRORIO/Verzeichnis:1.0"
	Private Const _sClassName As String = "Verzeichnis"
	Public Overrides Function getId() As String
		getId = sTypeId
	End Function
	
	Protected Overrides ReadOnly Property ClassName() As String
		Get
			ClassName = _sClassName
		End Get
	End Property
	
	Public Sub init(ByVal Wurzel As String, ByVal Muster As String) Implements IVerzeichnis.init
		' A Static local is initialised only once and then reused on later calls; the names must
		' stay in the same order as the values passed after them to the helper.
		Static taInArgs() As String = {"Wurzel", "Muster"}
		Try 
			Call PriteRia.ClntOrbHelper.prc_vsvs(CheckRef, "init", taInArgs, Wurzel, Muster)
		Catch aex As PCSVBException
			' The remote error number is added to &H800A0000, so number 53 becomes HRESULT
			' &H800A0035; the remote description is kept as the exception message.
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	''' <summary>
	''' If Muster is omitted it stays Nothing and is forwarded as Nothing.
	''' </summary>
	Public Function Dateien(Optional ByVal Muster As Object = Nothing) As Object Implements IVerzeichnis.Dateien
		Static taInArgs() As String = {"Muster"}
		Try 
			Dateien = PriteRia.ClntOrbHelper.fnv_vv(CheckRef, "Dateien", taInArgs, Muster)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Function
	
	Public Function Unterverzeichnis(ByVal Name As String) As Object Implements IVerzeichnis.Unterverzeichnis
		Static taInArgs() As String = {"Name"}
		Try 
			Unterverzeichnis = PriteRia.ClntOrbHelper.fno_vs(CheckRef, "Unterverzeichnis", taInArgs, Name)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Function
	
	Public Function Unterverzeichnisse() As Object Implements IVerzeichnis.Unterverzeichnisse
		' Bounds of -1 give an empty array, because this operation sends no arguments.
		Static taInArgs(-1) As String
		Try 
			Unterverzeichnisse = PriteRia.ClntOrbHelper.fnv_(CheckRef, "Unterverzeichnisse", taInArgs)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Function
	
	''' <summary>
	''' Start and Länge are forwarded as Object, so omitted values reach the helper as Nothing.
	''' </summary>
	Public Function DateiLesen(ByVal Datei As String, Optional ByVal Start As Object = Nothing, Optional ByVal Länge As Object = Nothing) As String Implements IVerzeichnis.DateiLesen
		Static taInArgs() As String = {"Datei", "Start", "Länge"}
		Try 
			DateiLesen = PriteRia.ClntOrbHelper.fns_vsvvvv(CheckRef, "DateiLesen", taInArgs, Datei, Start, Länge)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Function
	
	Public Sub DateiSchreiben(ByVal Datei As String, ByVal Daten As String, Optional ByVal Start As Object = Nothing) Implements IVerzeichnis.DateiSchreiben
		Static taInArgs() As String = {"Datei", "Daten", "Start"}
		Try 
			Call PriteRia.ClntOrbHelper.prc_vsvsvv(CheckRef, "DateiSchreiben", taInArgs, Datei, Daten, Start)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	''' <summary>
	''' Daten is ByRef, so the helper can assign a different array that the caller then receives;
	''' Daten still sits second in the name list.
	''' </summary>
	Public Sub DateiLesenBin(ByVal Datei As String, ByRef Daten As Array, Optional ByVal Start As Object = Nothing, Optional ByVal Länge As Object = Nothing) Implements IVerzeichnis.DateiLesenBin
		Static taInArgs() As String = {"Datei", "Daten", "Start", "Länge"}
		Try 
			Call PriteRia.ClntOrbHelper.prc_vsrayvvvv(CheckRef, "DateiLesenBin", taInArgs, Datei, Daten, Start, Länge)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	''' <summary>
	''' Here too the binary array is passed ByRef, in position two, between Datei and Start.
	''' </summary>
	Public Sub DateiSchreibenBin(ByVal Datei As String, ByRef Daten As Array, Optional ByVal Start As Object = Nothing) Implements IVerzeichnis.DateiSchreibenBin
		Static taInArgs() As String = {"Datei", "Daten", "Start"}
		Try 
			Call PriteRia.ClntOrbHelper.prc_vsrayvv(CheckRef, "DateiSchreibenBin", taInArgs, Datei, Daten, Start)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	Public Sub DateiLöschen(ByVal Datei As String) Implements IVerzeichnis.DateiLöschen
		Static taInArgs() As String = {"Datei"}
		Try 
			' The remote operation is named "DateiLoeschen" without the umlaut, unlike the method,
			' and this string is what reaches the helper.
			Call PriteRia.ClntOrbHelper.prc_vs(CheckRef, "DateiLoeschen", taInArgs, Datei)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	Public Sub DateiUmbenennen(ByVal Von As String, ByVal Nach As String) Implements IVerzeichnis.DateiUmbenennen
		Static taInArgs() As String = {"Von", "Nach"}
		Try 
			Call PriteRia.ClntOrbHelper.prc_vsvs(CheckRef, "DateiUmbenennen", taInArgs, Von, Nach)
		Catch aex As PCSVBException
			Throw New COMException(aex.p_description, &H800A0000 + aex.number)
		End Try
	End Sub
	
	''' <summary>
	''' The override exists only so the base property can be exposed through IVerzeichnis; get and
	''' set pass straight to MyBase.
	''' </summary>
	Public Overrides Property StringRef() As String Implements IVerzeichnis.StringRef
		Get
			StringRef = MyBase.StringRef
		End Get
		Set(ByVal sNewStringRef As String)
			MyBase.StringRef = sNewStringRef
		End Set
	End Property
	
	''' <summary>
	''' Same delegation as StringRef, exposing the base NoDestroy flag through the COM interface.
	''' </summary>
	Public Overrides Property NoDestroy() As Boolean Implements IVerzeichnis.NoDestroy
		Get
			NoDestroy = MyBase.NoDestroy
		End Get
		Set(ByVal New_NoDestroy As Boolean)
			MyBase.NoDestroy = New_NoDestroy
		End Set
	End Property
End Class
