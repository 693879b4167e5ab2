' The tests (namespace Tests) run the program's own modules, which are Friend.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
