Imports System.Reflection

' What My.Application.Info gives the about box.

<Assembly: AssemblyTitle("CamadaWin")>

<Assembly: AssemblyVersion("1.0.0.0")>

' The tests drive the forms and their controls as the program joins them.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CamadaTests")>
