<Assembly: System.Reflection.AssemblyTitle("VALVOFEN")>
<Assembly: System.Reflection.AssemblyDescription("Shop web site builder")>
<Assembly: System.Reflection.AssemblyCompany("")>
<Assembly: System.Reflection.AssemblyProduct("VALVOFEN")>
<Assembly: System.Reflection.AssemblyCopyright("")>
<Assembly: System.Reflection.AssemblyTrademark("")>
<Assembly: System.Runtime.InteropServices.ComVisible(False)>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("VALVOFEN.Tests")>

<Assembly: System.Reflection.AssemblyVersion("6.0.0.0")>
<Assembly: System.Reflection.AssemblyFileVersion("6.0.0.0")>
