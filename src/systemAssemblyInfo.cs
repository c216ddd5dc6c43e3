using System.Reflection;
using System.Runtime.CompilerServices;
using System.Resources;
using CrystalDecisions.CrystalReports.Engine;
using System.Drawing.Printing;
using CrystalDecisions.Windows.Forms;
using System.Windows.Forms;
using System.Data.SqlClient;
using System.Transactions;
using System.Security.Principal;
using Microsoft.VisualBasic.ApplicationServices;

[assembly: AssemblyTitle("ContactNet")]
[assembly: AssemblyDescription("")]
[assembly: AssemblyCompany("")]
[assembly: AssemblyProduct("OreGPL")]
[assembly: AssemblyCopyright("Copyright © Example Author 2010")]
[assembly: AssemblyTrademark("")]

[assembly: AssemblyVersion("1.0.6.0")]
