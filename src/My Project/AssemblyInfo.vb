Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("MelteTra")>
<Assembly: AssemblyDescription("Programmazione dei Pocket GPRS e GPS: parametri, taratura, eventi, firmware e archivio.")>
<Assembly: AssemblyCompany("MelteTra")>
<Assembly: AssemblyProduct("MelteTra")>
<Assembly: AssemblyCopyright("")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("2.8.0.0")>
<Assembly: AssemblyFileVersion("2.8.0.0")>
<Assembly: Runtime.CompilerServices.InternalsVisibleTo("MelteTra.Tests")>
