Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following 
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("ixlemex")> 
<Assembly: AssemblyDescription("Extensões de Componentes de Sistemas - MIVALIO")> 
<Assembly: AssemblyCompany("Example Systems Department")> 
<Assembly: AssemblyProduct("ixlemex")> 
<Assembly: AssemblyCopyright("Example Systems Department - 2006")> 
<Assembly: AssemblyTrademark("")> 

'The following GUID is for the ID of the typelib if this project is exposed to COM
<Assembly: Guid("30f51d57-6708-453e-a1c1-80f863860141")> 

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version 
'      Build Number
'      Revision
'
' You can specify all the values or you can default the Revision and Build Numbers 
' by using the '*' as shown below:

<Assembly: AssemblyVersion("1.0.0.0")> 
