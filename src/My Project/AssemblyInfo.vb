Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("JollyHangman")>
<Assembly: AssemblyDescription("")>
<Assembly: AssemblyCompany("Eldenex Oblabex")>
<Assembly: AssemblyProduct("JollyHangman")>
<Assembly: AssemblyCopyright("Copyright © 2015-2021 Eldenex Oblabex")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.7.0.0")>
<Assembly: AssemblyFileVersion("1.7.0.0")>
<Assembly: InternalsVisibleTo("JollyHangman.Tests")>
