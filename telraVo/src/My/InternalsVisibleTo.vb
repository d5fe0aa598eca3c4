<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("telraVo.Tests")>
