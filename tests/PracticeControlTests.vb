Imports myPractice.Data
Imports NSubstitute
Imports Xunit

Public Class PracticeControlTests
    <Fact>
    Public Sub LoadControlCanReplaceTheUnitOfWork()
        Dim control = Substitute.For(Of IPracticeControl)()
        Dim replacement As New UOWBPA()
        ' Assigning info(1) reaches the caller's variable only through a ByRef second parameter,
        ' which any call to LoadControl then overwrites with replacement.
        control.WhenForAnyArgs(Sub(c) c.LoadControl(Nothing, Nothing)).Do(Sub(info) info(1) = replacement)
        Dim uOW As New UOWBPA()
        control.LoadControl(New DevExpress.XtraLayout.LayoutControl(), uOW)
        ' Passes only if the call swapped the fresh uOW instance for replacement.
        Assert.Same(replacement, uOW)
    End Sub
End Class
