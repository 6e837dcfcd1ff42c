Imports System.CodeDom.Compiler

''' <summary>
''' A small program of a test's own, compiled into the build folder, for a test to start where the
''' code under test starts another program.
''' </summary>
Friend Module TestProgram

    Sub Compile(ByVal exe As String, ByVal source As String, ByVal ParamArray references As String())
        Dim options As New CompilerParameters(references) With {.GenerateExecutable = True, .OutputAssembly = exe}
        Dim errors As CompilerErrorCollection = New Microsoft.CSharp.CSharpCodeProvider().CompileAssemblyFromSource(options, source).Errors
        Assert.Equal("", String.Join(vbLf, errors.Cast(Of CompilerError)().Where(Function(e) Not e.IsWarning).Select(Function(e) e.ErrorText)))
    End Sub

End Module
