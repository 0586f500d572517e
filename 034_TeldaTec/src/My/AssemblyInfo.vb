' The test project drives the program's forms through their Friend controls.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
