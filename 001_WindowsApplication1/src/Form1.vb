' Lets the user pick a Chao Garden save file and later write changes back into it. Button1 opens a
' file dialog, keeps the chosen path in Filepath and calls Readfile, which loads data through
' ReadChao1. Button2 needs that path: it opens a PackageIO Writer on the file, runs MYWRATH or
' WriteChao1 depending on CheckBox7, then flushes and closes the writer and shows a message chosen
' by the same checkbox and by TextBox1. A file must therefore be opened before saving does
' anything, and the form's controls carry the state shared by both handlers.
Imports System.IO
Imports PackageIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses in this class can bind to their
    ''' events.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label

    ''' <summary>
    ''' Stays Nothing until a file is picked in the dialog, and Button2_Click uses that to refuse to
    ''' save.
    ''' </summary>
    Dim Filepath As String
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim ofd As New OpenFileDialog
        ofd.Title = "Open a Chao Garden save file."
        ' Only pre-fills the dialog; the user may pick a file with any name.
        ofd.FileName = "savedata.bin"
        If ofd.ShowDialog() = DialogResult.OK Then
            Filepath = ofd.FileName
            ' Runs only when the dialog returns OK; cancelling keeps any earlier path and the data
            ' already loaded.
            Readfile()
        End If
    End Sub

    ''' <summary>
    ''' A single step, so it is the one place to add further reads after ReadChao1.
    ''' </summary>
    Private Sub Readfile()
        ReadChao1()
    End Sub

    Public Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Leaves silently, with no message, when no file has been opened yet.
        If Filepath Is Nothing Then Exit Sub
        ' FileMode.Open throws if the file has been moved or deleted since it was loaded, and no
        ' new file is created.
        Dim writer As New Writer(Filepath, Endian.Little, 0, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)

        ' Exactly one of the two write routines runs on each save.
        If CheckBox7.Checked Then
            MYWRATH()
        Else
            WriteChao1()
        End If

        ' Flushing before closing pushes any buffered bytes into the file.
        writer.Flush()
        writer.Close(True, False)
        ' The message is chosen again from the checkbox's state at save time.
        If CheckBox7.Checked Then
            MsgBox("I hope you enjoy your new treat. You certainly deserve it! MWAHAHAHAHAHAHAHAHAH!!!!!")
        Else
            ' Exact, case-sensitive comparison: "sonic adventure 2" gets the plain message without
            ' the hash reminder.
            If TextBox1.Text = "Sonic Adventure 2" Then
                MsgBox("Changes were successful! Don't forget to fix the hash with SA2C Hash Fixer.")
            Else
                MsgBox("Changes were successful!")
            End If
        End If
    End Sub

End Class
