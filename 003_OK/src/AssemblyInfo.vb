Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("OK")>
<Assembly: AssemblyProduct("OK")>
<Assembly: ComVisible(False)>
<Assembly: AssemblyVersion("1.0.0.0")>
