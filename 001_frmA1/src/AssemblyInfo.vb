Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices
' 組件的一般資訊是由下列這組屬性控制。
' 變更這些屬性值以修改組件
' 相關聯的資訊。
<Assembly: AssemblyTitle("A1VB")> 
<Assembly: AssemblyConfiguration("Release")> 
<Assembly: AssemblyCompany("EVVEZA")> 
<Assembly: AssemblyProduct("A1VB")> 
<Assembly: AssemblyCopyright("Copyright ? EVVEZA 2007")> 
<Assembly: ComVisible(False)> 
<Assembly: Guid("c658b351-58e4-4cfb-8def-16625f1c88b6")> 
' 組件的版本資訊是由下列四個值所組成: 
' 
' 主要版本
' 次要版本
' Build 編號
' 修訂
' 
<Assembly: AssemblyVersion("2.0.3.0")> 
