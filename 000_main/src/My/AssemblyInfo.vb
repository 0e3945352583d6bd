Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("الماس")>
<Assembly: AssemblyDescription("نرم افزار حسابداری و انبارداری")>
<Assembly: AssemblyCompany("")>
<Assembly: AssemblyProduct("الماس")>
<Assembly: AssemblyCopyright("")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
<Assembly: AssemblyVersion("10.0.0.0")>
<Assembly: AssemblyFileVersion("10.0.0.0")>
