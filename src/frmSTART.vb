' A Windows Forms start screen that declares a SystemParametersInfo import, public Pcode and
' Timestamp fields, and fixed-length registration key records. Its working handlers either open a
' web page or copy a data file and its zip archive to backup names in the application folder.
Partial Public Class frmSTART

    ''' <summary>
    ''' Auto lets the runtime choose the ANSI or Unicode entry point, and pvParam is passed as a
    ''' plain Integer rather than a buffer.
    ''' </summary>
    Private Declare Auto Function SystemParametersInfo Lib "user32.dll" Alias "SystemParametersInfo" (ByVal uiAction As Integer, ByVal uiParam As Integer, ByVal pvParam As Integer, ByVal fWinIni As Integer) _
                                          As Integer
    Public Pcode As Integer
    Public Timestamp As Double
    ''' <summary>
    ''' VBFixedString lengths apply in VB file I/O such as FilePut and FileGet, where this record is
    ''' 20 plus 19 characters.
    ''' </summary>
    Structure RegkeyType1
        <VBFixedString(20)> Public IDnumber As String
        <VBFixedString(19)> Public ActuatorPassword As String
    End Structure
    ''' <summary>
    ''' The layout matches RegkeyType1 except for an 18-character ID, so the record is 37 characters
    ''' instead of 39.
    ''' </summary>
    Structure RegkeyType2
        <VBFixedString(18)> Public IDnumber As String
        <VBFixedString(19)> Public ActuatorPassword As String
    End Structure
    Structure FixedTag
        <VBFixedString(3)> Public Value As String
    End Structure

    Public RegKey1 As RegkeyType1
    Public RegKey2 As RegkeyType2

    Private Sub helpbutton_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
            End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub PasswordCOLordialog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub languagebutton_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

       
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       

    End Sub

    Private Sub frmSTART_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
     
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    
    Private Sub civilwm_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    
     End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        
    End Sub

    ''' <summary>
    ''' Process.Start hands the URL to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("http://www.vendor.example/group/software/")

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dim filename As String
        Dim zipFilename As String
        Dim backupFile As String

        ' Every path is rooted at StartupPath, so the backups are written beside the executable.
        filename = Application.StartupPath() & "\Calvivio402.mng"
        backupFile = Application.StartupPath() & "\BackUpCalvivio402_"
        zipFilename = Application.StartupPath() & "\bacKUpCalvivio402.zip"
        ' The second copy gets ".zip" added, for example BackUpCalvivio402_.zip. FileCopy
        ' overwrites an existing target, and if the first copy throws, the zip is not copied.
        FileCopy(filename, backupFile)
        FileCopy(zipFilename, backupFile & ".zip")
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub

   
    Private Sub MakeEvents(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    
    End Sub

End Class
