Imports System.Reflection

<Assembly: AssemblyTitle("Kylbehov Ver 3.0")>
<Assembly: AssemblyProduct("Kylbehov")>
<Assembly: AssemblyCompany("Caltavex")>
<Assembly: AssemblyDescription("Beräknar kylbehovet för kyl- och frysrum.")>
<Assembly: AssemblyCopyright("2011 Nils Exempelsson")>
<Assembly: AssemblyTrademark("Kylbehov")>
<Assembly: AssemblyVersion("3.0.0.0")>
<Assembly: AssemblyFileVersion("3.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Kylbehov.Tests")>
