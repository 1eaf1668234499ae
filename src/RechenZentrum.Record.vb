' Holds the fields of one RechenZentrum record as a serializable value-type structure, nested in
' the partial class and hidden from COM.
Imports System.Xml.Serialization
Imports vb = Microsoft.VisualBasic
Imports vbn = vb.net.vbnetFunctions
Imports System.Runtime.InteropServices

Partial Public NotInheritable Class RechenZentrum
    Inherits PCSObject
    Implements IRechenZentrum

    ''' <summary>
    ''' Datensatz RechenZentrum
    ''' </summary>
    <Serializable>
    <ComVisible(False)>
    Public Structure Record
        ''' <summary>
        ''' In a default-initialized Record, nNummer is 0 and every String field is Nothing, not an
        ''' empty string.
        ''' </summary>
        Dim nNummer As Integer
        Dim sIK As String
        Dim sName As String
        Dim sStraße As String
        Dim sPLZ As String
        Dim sOrt As String
        Dim sTelefon As String
        Dim sHinweis As String
        Dim sAnsprechpartner As String
        Dim sAnsprechpartnerDirektruf As String
        Dim sAnsprechpartnerTelefon As String
        Dim sAnsprechpartnerFax As String
        Dim sAnsprechpartnerVertreter As String
        ''' <summary>
        ''' These Object fields accept any value; copying a Record copies only references, so the
        ''' copies share these objects.
        ''' </summary>
        Dim vNachrichtenFilter As Object
        Dim vZertifikat As Object
        Dim vBindungen As Object
        Dim vVerschlüsselung As Object
        Dim sBundesland As String
        Dim sKVBezirk As String
        Dim HinweisText As Integer
        Dim Kommunikation As Object
    End Structure

End Class
