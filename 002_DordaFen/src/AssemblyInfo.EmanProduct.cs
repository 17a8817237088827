using System;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[assembly: ComVisible(false)]

[assembly: Guid("2177f686-d3a9-4355-9417-143dd9e95c39")]

[assembly: AssemblyTitle("DordaFenEMAN")]
[assembly: AssemblyDescription("")]
[assembly: AssemblyConfiguration("")]
[assembly: AssemblyProduct("DordaFenEMAN")]
[assembly: AssemblyCopyright("Copyrights reserved by Example Soft")]
[assembly: AssemblyCompany("Example Soft")]
[assembly: AssemblyTrademark("")]
[assembly: AssemblyVersion("1.0.0.0")]
[assembly: AssemblyFileVersion("1.0.0.0")]
