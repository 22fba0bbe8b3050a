Imports System.Reflection

''' <summary>
''' Test helper: the program's default form instances (its My.Forms), which its own code shows.
''' </summary>
Public Module DefaultInstances
    Public Function DefaultInstance(Of T As Form)() As T
        Dim objForms As Object = GetType(Admin).Assembly.GetType("Replenish_System_for_Aircraft_Parts.My.MyProject") _
            .GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(objForms.GetType().GetProperty(GetType(T).Name).GetValue(objForms), T)
    End Function
End Module
