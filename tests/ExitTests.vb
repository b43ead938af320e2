Imports RSS

''' <summary>R7: the bar's exit command, or closing the bar, ends the program.</summary>
Public Class ExitTests
    ''' <summary>
    ''' Runs a bar as the program's main form in an application domain of its own, since ending
    ''' the program closes every form of its domain, and ends it as the given way says.
    ''' </summary>
    Public Class Program
        Inherits MarshalByRefObject

        Public Function RunAndEnd(ByVal byMenu As Boolean) As Integer
            Dim bar As New frmRSS1
            AddHandler bar.Shown, Sub() If byMenu Then bar.CMS12.PerformClick() Else bar.Close()
            Application.Run(bar)
            Return Application.OpenForms.Count + If(bar.IsDisposed, 0, 1)
        End Function
    End Class

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub TheExitCommandOrClosingTheBarEndsTheProgram(ByVal byMenu As Boolean)
        Dim domain As AppDomain = AppDomain.CreateDomain("RSS", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            Dim program = CType(domain.CreateInstanceAndUnwrap(GetType(Program).Assembly.FullName, GetType(Program).FullName), Program)
            Dim left As Integer = -1
            Dim thread As New Threading.Thread(Sub() left = program.RunAndEnd(byMenu))
            thread.SetApartmentState(Threading.ApartmentState.STA)
            thread.Start()
            Assert.True(thread.Join(20000), "the program did not end")
            Assert.Equal(0, left)
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub
End Class
