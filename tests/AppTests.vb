Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class AppTests

    <Fact>
    Public Sub StartShowsTheMainFormAndClosingItEndsTheRun()
        ' Set from the Idle handler; stays Nothing if no form is open when the loop goes idle,
        ' failing the type check.
        Dim shown As Form = Nothing
        Dim closeMainForm As EventHandler =
            Sub(sender, e)
                ' The Nothing check makes the handler close only one form, since Idle keeps firing
                ' while the loop winds down.
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeMainForm
        Try
            ' Blocks in the message loop until the main form closes, so only the Idle handler lets
            ' this return.
            My.MyApplication.Main(New String() {})
        Finally
            ' Idle is a shared static event, so removing it in Finally keeps the handler out of
            ' later tests even if Main throws.
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Assert.IsType(Of MainForm)(shown)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub ResourcesReturnTheirImages()
        Assert.IsType(Of Bitmap)(My.Resources.charA)
        Assert.IsType(Of Bitmap)(My.Resources.num7)
        Assert.IsType(Of Bitmap)(My.Resources.prinodor_2013_trans)
        Assert.IsType(Of Icon)(My.Resources.Icon)
    End Sub
End Class
