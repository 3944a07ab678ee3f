Imports System.Reflection
Imports WindowsApplication1

Public Class FixerTests
    Implements IDisposable
    Private ReadOnly SavePath As String = Path.Combine(Path.GetTempPath(), "fixer-" & Guid.NewGuid().ToString("N") & ".bin")

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(SavePath)
    End Sub

    ' A 64 KiB file of varied bytes, with 0A at 0xFAA4 to show that each byte keeps two digits.
    Private Function WriteSave() As Byte()
        Dim data(&HFFFF) As Byte
        For i As Integer = 0 To data.Length - 1
            data(i) = CByte((i * 7 + i \ 256) And &HFF)
        Next
        Dim hash As Byte() = {&HA, &HB1, &HC2, &HD3, &HE4, &HF5, 6, &H17}
        Array.Copy(hash, 0, data, &HFAA4, 8)
        File.WriteAllBytes(SavePath, data)
        Return data
    End Function

    ' What Open does once the dialog has given the path.
    Private Function Open() As Form1
        Dim form As New Form1()
        GetType(Form1).GetField("filepath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, SavePath)
        form.Readfile()
        Return form
    End Function

    Private Function HashOnDisk() As String
        Return BitConverter.ToString(File.ReadAllBytes(SavePath), &HFAA4, 8).Replace("-", "")
    End Function

    <Fact>
    Public Sub OpenShowsTheEightBytesAt0xFAA4()
        WriteSave()
        Assert.Equal("0AB1C2D3E4F50617", Open().TextBox1.Text)
    End Sub

    <Fact>
    Public Sub FixWritesTheNewChecksumThatTheTextBoxShows()
        Dim before As Byte() = WriteSave()
        ' Fix before Open writes nothing.
        Dim unopened As New Form1()
        unopened.Button_Click(unopened.Button2, EventArgs.Empty)

        Dim form As Form1 = Open()
        CloseMsgBoxDuring(form, Sub() form.Button_Click(form.Button2, EventArgs.Empty))
        Assert.Equal(form.TextBox1.Text, HashOnDisk())
        Assert.NotEqual("0AB1C2D3E4F50617", HashOnDisk())
        ' Bytes 0xFAA5, 0xFAA7, 0xFAA8 and 0xFAAA end up zero; the rest of the file is untouched.
        Assert.Matches("^..00..0000..00..$", HashOnDisk())
        Dim after As Byte() = File.ReadAllBytes(SavePath)
        Array.Copy(after, &HFAA4, before, &HFAA4, 8)
        Assert.Equal(before, after)
    End Sub

    <Fact>
    Public Sub TheOldChecksumDoesNotCount()
        WriteSave()
        Dim form As Form1 = Open()
        form.WriteChaoSaveChecksum(form.saveData)
        Dim first As String = form.TextBox1.Text
        form.WriteChaoSaveChecksum(form.saveData)
        Assert.Equal(first, form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TheChecksumCoversOnly0x3040To0xFAA3()
        WriteSave()
        Dim form As Form1 = Open()
        form.WriteChaoSaveChecksum(form.saveData)
        Dim original As String = form.TextBox1.Text
        For Each offset As Integer In {&H303F, &HFAAC}
            form.saveData(offset) = form.saveData(offset) Xor CByte(1)
            form.WriteChaoSaveChecksum(form.saveData)
            Assert.Equal(original, form.TextBox1.Text)
        Next
        For Each offset As Integer In {&H3040, &HFAA3}
            form.saveData(offset) = form.saveData(offset) Xor CByte(1)
            form.WriteChaoSaveChecksum(form.saveData)
            Assert.NotEqual(original, form.TextBox1.Text)
            form.saveData(offset) = form.saveData(offset) Xor CByte(1)
        Next
    End Sub
End Class
