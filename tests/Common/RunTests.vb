Imports System.IO

''' <summary>
''' Runs the xUnit console runner inside this test program's own AppDomain, so that the program
''' under test reads its settings from this program's configuration file (the program's
''' App.config). Under Mono, the runner's own test AppDomain does not get that file.
''' </summary>
Public Module RunTests
    Public Function Main(ByVal Args() As String) As Integer
        Dim strRunner As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "xunit.console.exe")
        Return AppDomain.CurrentDomain.ExecuteAssembly(strRunner, _
            New String() {GetType(RunTests).Assembly.Location, "-parallel", "none", "-appdomains", "denied"}.Concat(Args).ToArray())
    End Function
End Module
