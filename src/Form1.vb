' Updates an installed application folder in place from files embedded in this program. Form1_Load
' fills the folder box from the first standard install location that exists, and the browse button
' can replace it. Button1_Click checks the version of any existing skyline.dll, deletes the
' older-suite DevExpress assemblies, then writes each embedded resource into the folder through
' FileSave. FileSave advances the shared progress bar once per file, so Button1_Click can fill the
' bar at the end by setting Maximum to the count reached. All work runs on the UI thread, and one
' Catch reports any failure.
Imports System.IO
Imports System.Diagnostics
Public Class Form1

    ''' <summary>
    ''' Form1_Load appends this to the window title; it is never compared with the installed file's
    ''' version.
    ''' </summary>
    Public Const sVersion As String = "14.3.1.0"

    Public MainForm As Object

    ''' <summary>
    ''' Runs one whole update: validate the folder, check the version, delete old assemblies, write
    ''' new files, then report. Any exception thrown by a step ends the run in the Catch, so files
    ''' written before the failure stay on disk and later ones are not written.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Resets the bar so a repeat run counts from zero again. Maximum still holds the previous
        ' run's count, which matches the number of files written again.
        ProgressBar1.Value = 0

        Try
            ' An empty path would turn every target into a root-relative name such as
            ' "\skyline.dll", so the run stops here instead.
            If txtPath.Text = String.Empty Then
                MessageBox.Show("Please specify application path!", "Could not extract files", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            '----------check for latest---------
            If File.Exists(txtPath.Text + "\skyline.dll") Then
                Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(txtPath.Text + "\skyline.dll")
                If CInt(info.FileVersion.Split("."c)(0)) < 4 Then
                    ' Hiding rather than closing keeps this form alive, and the Message form
                    ' receives a reference to it through Mainform.
                    Dim FM As New Message
                    FM.Mainform = Me
                    Me.Hide()
                    FM.Show()
                    Exit Sub
                End If
            End If

            ' Each older-suite assembly is deleted only if present, so a folder that never had it
            ' is skipped without error. A locked file, or a lack of rights, throws and aborts the
            ' run before anything new is written. The deletions do not move the progress bar.
            If File.Exists(txtPath.Text + "\DevExpress.BonusSkins.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.BonusSkins.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Charts.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Charts.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.CodeParser.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.CodeParser.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Data.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Data.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.DataAccess.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.DataAccess.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.DataAccess.v15.1.UI.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.DataAccess.v15.1.UI.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.ExpressApp.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.ExpressApp.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.ExpressApp.Win.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.ExpressApp.Win.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.ExpressApp.Xpo.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.ExpressApp.Xpo.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Images.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Images.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Office.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Office.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Persistent.Base.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Persistent.Base.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.PivotGrid.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.PivotGrid.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Printing.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Printing.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.RichEdit.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.RichEdit.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Sparkline.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Sparkline.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Spreadsheet.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Spreadsheet.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Utils.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Utils.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Utils.v15.1.UI.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Utils.v15.1.UI.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Web.ASPxThemes.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Web.ASPxThemes.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Web.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Web.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.Xpo.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.Xpo.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraBars.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraBars.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraCharts.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraCharts.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Extensions.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Extensions.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraCharts.v15.1.UI.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraCharts.v15.1.UI.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Web.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Web.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Wizard.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraCharts.v15.1.Wizard.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraEditors.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraEditors.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraGauges.v15.1.Core.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraGauges.v15.1.Core.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraGrid.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraGrid.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraLayout.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraLayout.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraNavBar.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraNavBar.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraPivotGrid.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraPivotGrid.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraPrinting.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraPrinting.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraReports.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraReports.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraReports.v15.1.Extensions.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraReports.v15.1.Extensions.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraRichEdit.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraRichEdit.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraSpreadsheet.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraSpreadsheet.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraTreeList.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraTreeList.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraVerticalGrid.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraVerticalGrid.v15.1.dll")
            End If

            If File.Exists(txtPath.Text + "\DevExpress.XtraWizard.v15.1.dll") Then
                My.Computer.FileSystem.DeleteFile(txtPath.Text + "\DevExpress.XtraWizard.v15.1.dll")
            End If

            ' The button is disabled only from here, once the deletions are done. From this point,
            ' FileSave's DoEvents calls cannot start a second click.
            Label1.Text = "Extracting Files..."
            Button1.Enabled = False


            ' FileSave overwrites each target whole. Writing skyline.dll here means a later run's
            ' version check reads the new file.
            FileSave(My.Resources.bsd_database_updates, txtPath.Text + "\bsd_database_updates.dll")
            FileSave(My.Resources.Newtonsoft_Json, txtPath.Text + "\Newtonsoft.Json.dll")
            FileSave(My.Resources.Skyline, txtPath.Text + "\skyline.dll")

            ' These are third-party and licensing libraries written alongside the application.
            ' Each one adds one step to the progress count.
            FileSave(My.Resources.Interop_ADOX, txtPath.Text + "\Interop.ADOX.dll")
            FileSave(My.Resources.AWSSDK_CognitoIdentityProvider, txtPath.Text + "\AWSSDK.CognitoIdentityProvider.dll")
            FileSave(My.Resources.AWSSDK_Core, txtPath.Text + "\AWSSDK.Core.dll")
            FileSave(My.Resources.AWSSDK_Lambda, txtPath.Text + "\AWSSDK.Lambda.dll")
            FileSave(My.Resources.ZALVITROLicenseManagement, txtPath.Text + "\ZALVITROLicenseManagement.dll")
            FileSave(My.Resources.RestSharp, txtPath.Text + "\RestSharp.dll")


            ' This is the newer DevExpress suite that replaces the deleted assemblies. To add an
            ' assembly, it needs an embedded resource and a FileSave line here, and its older
            ' counterpart needs a delete block above. Each added file also raises the count the
            ' bar must accommodate.
            FileSave(My.Resources.DevExpress_BonusSkins_v19_2, txtPath.Text & "\DevExpress.BonusSkins.v19.2.dll")
            FileSave(My.Resources.DevExpress_Charts_v19_2_Core, txtPath.Text & "\DevExpress.Charts.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_CodeParser_v19_2, txtPath.Text & "\DevExpress.CodeParser.v19.2.dll")
            FileSave(My.Resources.DevExpress_Data_v19_2, txtPath.Text & "\DevExpress.Data.v19.2.dll")
            FileSave(My.Resources.DevExpress_DataAccess_v19_2, txtPath.Text & "\DevExpress.DataAccess.v19.2.dll")
            FileSave(My.Resources.DevExpress_DataAccess_v19_2_UI, txtPath.Text & "\DevExpress.DataAccess.v19.2.UI.dll")
            FileSave(My.Resources.DevExpress_Diagram_v19_2_Core, txtPath.Text & "\DevExpress.Diagram.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_ExpressApp_v19_2, txtPath.Text & "\DevExpress.ExpressApp.v19.2.dll")
            FileSave(My.Resources.DevExpress_ExpressApp_Win_v19_2, txtPath.Text & "\DevExpress.ExpressApp.Win.v19.2.dll")
            FileSave(My.Resources.DevExpress_Images_v19_2, txtPath.Text & "\DevExpress.Images.v19.2.dll")
            FileSave(My.Resources.DevExpress_Office_v19_2_Core, txtPath.Text & "\DevExpress.Office.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_Pdf_v19_2_Core, txtPath.Text & "\DevExpress.Pdf.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_Persistent_Base_v19_2, txtPath.Text & "\DevExpress.Persistent.Base.v19.2.dll")
            FileSave(My.Resources.DevExpress_PivotGrid_v19_2_Core, txtPath.Text & "\DevExpress.PivotGrid.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_Printing_v19_2_Core, txtPath.Text & "\DevExpress.Printing.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_RichEdit_v19_2_Core, txtPath.Text & "\DevExpress.RichEdit.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_RichEdit_v19_2_Export, txtPath.Text & "\DevExpress.RichEdit.v19.2.Export.dll")
            FileSave(My.Resources.DevExpress_Sparkline_v19_2_Core, txtPath.Text & "\DevExpress.Sparkline.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_Spreadsheet_v19_2_Core, txtPath.Text & "\DevExpress.Spreadsheet.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_Utils_v19_2, txtPath.Text & "\DevExpress.Utils.v19.2.dll")
            FileSave(My.Resources.DevExpress_Utils_v19_2_UI, txtPath.Text & "\DevExpress.Utils.v19.2.UI.dll")
            FileSave(My.Resources.DevExpress_Web_ASPxThemes_v19_2, txtPath.Text & "\DevExpress.Web.ASPxThemes.v19.2.dll")
            FileSave(My.Resources.DevExpress_Web_Resources_v19_2, txtPath.Text & "\DevExpress.Web.Resources.v19.2.dll")
            FileSave(My.Resources.DevExpress_Web_v19_2, txtPath.Text & "\DevExpress.Web.v19.2.dll")
            FileSave(My.Resources.DevExpress_Xpo_v19_2, txtPath.Text & "\DevExpress.Xpo.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraBars_v19_2, txtPath.Text & "\DevExpress.XtraBars.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraCharts_v19_2, txtPath.Text & "\DevExpress.XtraCharts.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraCharts_v19_2_Extensions, txtPath.Text & "\DevExpress.XtraCharts.v19.2.Extensions.dll")
            FileSave(My.Resources.DevExpress_XtraCharts_v19_2_UI, txtPath.Text & "\DevExpress.XtraCharts.v19.2.UI.dll")
            FileSave(My.Resources.DevExpress_XtraCharts_v19_2_Web, txtPath.Text & "\DevExpress.XtraCharts.v19.2.Web.dll")
            FileSave(My.Resources.DevExpress_XtraCharts_v19_2_Wizard, txtPath.Text & "\DevExpress.XtraCharts.v19.2.Wizard.dll")
            FileSave(My.Resources.DevExpress_XtraDiagram_v19_2, txtPath.Text & "\DevExpress.XtraDiagram.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraEditors_v19_2, txtPath.Text & "\DevExpress.XtraEditors.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraGauges_v19_2_Core, txtPath.Text & "\DevExpress.XtraGauges.v19.2.Core.dll")
            FileSave(My.Resources.DevExpress_XtraGrid_v19_2, txtPath.Text & "\DevExpress.XtraGrid.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraLayout_v19_2, txtPath.Text & "\DevExpress.XtraLayout.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraNavBar_v19_2, txtPath.Text & "\DevExpress.XtraNavBar.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraPrinting_v19_2, txtPath.Text & "\DevExpress.XtraPrinting.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraReports_v19_2, txtPath.Text & "\DevExpress.XtraReports.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraRichEdit_v19_2, txtPath.Text & "\DevExpress.XtraRichEdit.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraSpreadsheet_v19_2, txtPath.Text & "\DevExpress.XtraSpreadsheet.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraTreeList_v19_2, txtPath.Text & "\DevExpress.XtraTreeList.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraVerticalGrid_v19_2, txtPath.Text & "\DevExpress.XtraVerticalGrid.v19.2.dll")
            FileSave(My.Resources.DevExpress_XtraWizard_v19_2, txtPath.Text & "\DevExpress.XtraWizard.v19.2.dll")

        Catch ex As Exception
            ' Writing into a protected install folder without elevation raises this exception. End
            ' then terminates the whole process at once, so no later line of the handler runs.
            If TypeOf ex Is UnauthorizedAccessException Then
                MessageBox.Show(String.Format("You must be running this update program as an administrator!{0}{0}Files not extracted.", vbCrLf), "Could not extract files", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End
            End If
            ' Any other failure, such as a locked file, a bad path or an unreadable version, shows
            ' its message. The UI is then reset so the user can correct the folder and retry.
            MessageBox.Show(String.Format("{0}{1}{1}Files not extracted.", ex.Message, vbCrLf), "Could not extract files", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Label1.Text = "Files not extracted."
            Button1.Enabled = True
            ' Leaving here skips the success block below, so the bar stays where the failure
            ' stopped it.
            Exit Sub
        End Try

        ' Once the bar reaches the number of files written, here 53, setting Maximum to that value
        ' shows it full whatever the designer's Maximum was.
        ProgressBar1.Maximum = ProgressBar1.Value
        Label1.Text = "Completed Successfully!"
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes the whole of Content to FileName, replacing any file already there, then advances the
    ''' progress bar by one.
    ''' </summary>
    Public Sub FileSave(Content As Byte(), FileName As String)
        ' FileMode.Create truncates an existing file or creates a new one. The target directory
        ' must already exist, otherwise this throws to the caller's Catch.
        Using Output As New IO.FileStream(FileName, FileMode.Create)
            ' Write(Byte()) writes the raw bytes with no length prefix, so the file is an exact
            ' copy of the resource.
            Dim MyBinaryWriter As New BinaryWriter(Output)
            MyBinaryWriter.Write(Content)
            ' Closing the writer also closes the underlying stream. The later Dispose from Using
            ' on the closed stream has no further effect.
            MyBinaryWriter.Close()
        End Using
        ' Maximum must be at least the number of files written in one run, or this assignment
        ' throws ArgumentOutOfRangeException. Button1_Click would then report that as a failed
        ' extraction.
        Me.ProgressBar1.Value += 1

        ' All the work runs on the UI thread. Pumping messages here lets the label and progress
        ' bar repaint between files. Start Extracting is disabled meanwhile, so it can't start a
        ' second run.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Pre-fills the folder so the common case needs no browsing.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim path As String = String.Empty

        ' The version constant is appended to the designer's title text.
        Text = Text & " " & sVersion & " Updater for AutoCAD 2023"

        ' The 32-bit Program Files location is tried first, so if both exist, that one wins.
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files (x86)\ZALVITRO\SkylineFalcon2023") Then
            path = "C:\Program Files (x86)\ZALVITRO\SkylineFalcon2023"
        ElseIf My.Computer.FileSystem.DirectoryExists("C:\Program Files\ZALVITRO\SkylineFalcon2023") Then
            path = "C:\Program Files\ZALVITRO\SkylineFalcon2023"
        End If

        ' If neither location exists, the box is left empty, and Button1_Click refuses to run
        ' until a folder is chosen.
        txtPath.Text = path
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            ' Cancelling keeps whatever path is already in the box.
            If FBD.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' The chosen folder is used as is. Its contents are not checked until Button1_Click
            ' runs.
            txtPath.Text = FBD.SelectedPath
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closing is the only exit this form offers apart from the End in Button1_Click's handler.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
