<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tarifrechner.Tests")>
