' The host: its start and ribbon parts are reached by the job tests, which run the add-in as the
' host does.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("ConstructionProject.Tests")>
