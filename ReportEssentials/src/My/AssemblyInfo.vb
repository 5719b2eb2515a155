Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly. frmAbout and frmSplash show them.

<Assembly: AssemblyTitle("Report Essentials")> 
<Assembly: AssemblyDescription("Practice reports")> 
<Assembly: AssemblyCompany("")> 
<Assembly: AssemblyProduct("Report Essentials")> 
<Assembly: AssemblyCopyright("")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ReportEssentials.Tests")>

<Assembly: AssemblyVersion("1.0.0.0")> 
<Assembly: AssemblyFileVersion("1.0.0.0")> 
