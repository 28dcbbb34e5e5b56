' A splash form whose UpdateProgress may be called from any thread. A call made off the form's UI
' thread is sent back to the same method through Invoke. On the UI thread, the label shows the
' message and the progress bar takes the percentage.
Imports System
Imports System.Windows.Forms

Public NotInheritable Class frmSplashScreen

    Private Delegate Sub UpdateProgressDelegate(ByVal msg As String, ByVal percentage As Integer)

    Public Sub UpdateProgress(ByVal msg As String, ByVal percentage As Integer)

        ' If the calling thread is different then the GUI thread

        If Me.InvokeRequired Then

            Dim d As New UpdateProgressDelegate(AddressOf UpdateProgress)

            Me.Invoke(d, New Object() {msg, percentage})

        Else

            Me.lblLoad.Text = msg


                If (percentage >= prLoad.Minimum AndAlso percentage <= prLoad.Maximum) Then prLoad.Value = percentage
            End If

    End Sub

    Private Sub frmSplashScreen_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    End Sub
End Class
