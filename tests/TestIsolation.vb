Imports System.Reflection

<Assembly: FreshProcessState>

''' <summary>
''' Each test starts as a new process of the program would: 056's event components keep their form
''' and their instances in Shared fields for the whole process (one main form per program), so
''' before each test those of forms an earlier test closed are dropped, and forms an earlier test
''' left open are disposed.
''' </summary>
<AttributeUsage(AttributeTargets.Assembly)>
Public Class FreshProcessStateAttribute
    Inherits Xunit.Sdk.BeforeAfterTestAttribute

    Public Overrides Sub Before(ByVal methodUnderTest As MethodInfo)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static
        For Each t As Type In GetType(FZ_PanDAForm.FZ_PanDAForm).Assembly.GetTypes()
            Dim instance As FieldInfo = t.GetField("instance", flags)
            If instance Is Nothing OrElse t.GetField("_userForm", flags) Is Nothing Then Continue For
            CType(instance.GetValue(Nothing), ArrayList).Clear()
            t.GetField("_userForm", flags).SetValue(Nothing, Nothing)
            t.GetField("_userFormHandle", flags).SetValue(Nothing, IntPtr.Zero)
            t.GetField("loadFlag", flags).SetValue(Nothing, False)
        Next
    End Sub

End Class
