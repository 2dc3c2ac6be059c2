''' <summary>
''' Form whose link hands a download address to the shell and then closes itself; closing the form
''' by any route also closes the form held in Mainform, if one was set.
''' </summary>
Public Class Message
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As IntPtr, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As IntPtr

    ' Set by some external form that instantiates
    ' this form. This variable will point to that
    ' external form:
    Public Mainform As Object

    Private Sub linkSupport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkSupport.LinkClicked
        Dim strUrl As String

        strUrl = "https://downloads.example/skyline/Skyline_4_1_0_6_2011.zip"
        ' The shell opens the address with its registered handler, and the returned handle is
        ' ignored.
        ShellExecute(Me.Handle, "Open", strUrl, 0, 0, 3)

        Me.Close()
    End Sub

    Private Sub Message_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Mainform stays Nothing unless the creating form assigns it.
        If Not IsNothing(Mainform) Then
            Mainform.Close()
        End If
    End Sub
End Class
