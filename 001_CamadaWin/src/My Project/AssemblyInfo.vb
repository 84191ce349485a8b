Imports System.Reflection

' What My.Application.Info gives the about box.

<Assembly: AssemblyTitle("CamadaWin")>
<Assembly: AssemblyDescription("Ensaio de toxicidade com bactérias luminescentes.")>
<Assembly: AssemblyCopyright("Copyright ©  2013")>

<Assembly: AssemblyVersion("1.0.0.0")>

' The tests drive the forms and their controls as the program joins them.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CamadaTests")>
