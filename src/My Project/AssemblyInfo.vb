Imports System.Reflection
Imports System.Runtime.InteropServices

<Assembly: AssemblyTitle("belviBex")>
<Assembly: AssemblyDescription("Gestion des dossiers, des contribuables et des licences SIMPL d'un cabinet comptable")>
<Assembly: AssemblyCompany("belviBex")>
<Assembly: AssemblyProduct("belviBex")>
<Assembly: AssemblyCopyright("Copyright © belviBex 2026")>
<Assembly: AssemblyTrademark("")>
<Assembly: ComVisible(False)>
<Assembly: Guid("3f2b7c1e-5d4a-4e8b-9c21-7a6f0d1b2e43")>
<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("belviBex.Tests")>
