<Assembly: System.Reflection.AssemblyVersion("3.11.5.0")>
<Assembly: System.Reflection.AssemblyFileVersion("3.11.5.0")>
