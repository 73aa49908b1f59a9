Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

' NOTE: The following GUID is for the ID of the typelib if this project is exposed to COM
<Assembly: Guid("CA9D32FB-2CED-407d-9CCA-4B7C69F3D431")>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
' You can specify all the values or you can default the Build and Revision Numbers
' by using the '*' as shown below:
' <Assembly: AssemblyVersion("1.0.*")>
