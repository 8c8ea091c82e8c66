Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("TELRAREL")>
<Assembly: AssemblyProduct("TELRAREL")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.0.0.0")>
' the tests (tests/Tests.vbproj) set My.Settings and read the forms' controls
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
