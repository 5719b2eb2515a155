Imports System.Reflection
Imports System.Runtime.InteropServices

' The splash screen shows the product, version and copyright given here.
<Assembly: AssemblyTitle("ClaimsManager")>
<Assembly: AssemblyDescription("")>
<Assembly: AssemblyProduct("Claims Manager")>
<Assembly: AssemblyCopyright("Copyright SelvaVo, Inc.  All rights reserved.")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ClaimsManager.Tests")>
