Imports System.Reflection
Imports System.Runtime.InteropServices

' Allgemeine Informationen über eine Assembly werden über die folgenden Attribute gesteuert.
' Diese Werte zeigt der Info-Dialog (About).

<Assembly: AssemblyTitle("TRIZ Basic Software")>
<Assembly: AssemblyDescription("Werkzeug für die TRIZ-Methoden: 9 Felder Denken, Funktionsanalyse, Widersprüche, Stoff-Feld-Analyse, Aufgaben, Ideen und HTML-Report.")>
<Assembly: AssemblyCompany("TRIZ Basic Software")>
<Assembly: AssemblyProduct("TRIZ Basic Software")>
<Assembly: AssemblyCopyright("Copyright © 2026")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

<Assembly: AssemblyVersion("1.0.0.0")>
<Assembly: AssemblyFileVersion("1.0.0.0")>

' Die Tests fahren die Standardinstanzen der Formulare.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("WindowsApplication.Tests")>
