#If TARGET_FRAMEWORK Then
Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

'Allgemeine Informationen über eine Assembly werden über die folgende 
'Attribute gesteuert. Ändern Sie die Attributwerte, um die Informationen zu ändern,
'die einer Assembly zugeordnet sind.

' Assemblyattribute
<Assembly: AssemblyTitle("Sample Engine Classes")> 
<Assembly: AssemblyDescription("")> 
<Assembly: AssemblyConfiguration("")> 
<Assembly: AssemblyCompany("Example Software")> 
<Assembly: AssemblyProduct("Example")> 
<Assembly: AssemblyCopyright("(c) Example Software")> 
<Assembly: AssemblyTrademark("")> 
<Assembly: AssemblyCulture("")> 

'Durch Festlegen von ComVisible auf "false" werden die Typen in dieser Assembly
'für COM-Komponenten unsichtbar.  Wenn auf einen Typ in dieser Assembly von 
'COM aus zugegriffen werden soll, legen Sie das ComVisible-Attribut für diesen 
'Typ auf "true" fest.
<Assembly: ComVisible(False)> 

' Start der Versionsinformationen für eine Assembly besteht aus 4 Werten:
'
'   Hauptversion
'   Nebenversion 
'   Buildnummer
'   Revision
'
<Assembly: AssemblyVersion("1.0.0.0")> 
<Assembly: AssemblyFileVersion("1.0.0.0")> 

#End If
