' The test project reaches the add-in's Friend classes (settings manager, script interpreter, modules).
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ConstructionProject.Tests")>
