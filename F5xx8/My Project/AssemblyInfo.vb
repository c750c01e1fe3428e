Imports System.Reflection

' General Information about an assembly is controlled through the following
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("Tx/Rx Beamforming Evaluation Software")>
<Assembly: AssemblyDescription("Elmerex Tx/Rx Beamforming Evaluation System")>
<Assembly: AssemblyCompany("Elmerex Devices Co.")>
<Assembly: AssemblyProduct("Tx/Rx Beamforming Evaluation Software")>
<Assembly: AssemblyCopyright("Copyright © 2020-2022 Elmerex Electronics America, Inc.")>

' Version information for an assembly consists of the following four values:
'
'      Major Version
'      Minor Version
'      Build Number
'      Revision
'
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
