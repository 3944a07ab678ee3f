Imports System.Reflection
Imports WindowsApplication1

Public Class EditorTests
    Implements IDisposable
    Private ReadOnly SavePath As String = Path.Combine(Path.GetTempPath(), "editor-" & Guid.NewGuid().ToString("N") & ".bin")

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(SavePath)
    End Sub

    Private Shared Sub Put(ByVal data As Byte(), ByVal offset As Integer, ByVal ParamArray bytes As Byte())
        bytes.CopyTo(data, offset)
    End Sub

    ' A 64 KiB file of the 0x32 release whose first chao holds a valid code in every field that Load reads.
    Private Shared Function Chao() As Byte()
        Dim data(&HFFFF) As Byte
        data(&H10) = &H32
        Text.Encoding.ASCII.GetBytes("CHEESE").CopyTo(data, &H3AB6)
        Put(data, &H3AC4, 20, 21, 22, 23, 24, 25, 26)
        Put(data, &H3ACC, 5, 4, 3, 2, 1, 200, 99)
        Put(data, &H3AD4, 10, 11, 12, 13, 14, 15, 16)
        For i As Integer = 0 To 6
            BitConverter.GetBytes(CUShort(1007 + 1000 * i)).CopyTo(data, &H3ADC + 2 * i)
        Next
        Put(data, &H3B24, &H15, 0, &HFF)
        Put(data, &H3B75, 5, &HB, 1)
        Put(data, &H3B7A, 1, 6, 9, 0, 4, 1)
        Put(data, &H3B81, 1)
        Return data
    End Function

    ' What Load does once the dialog has given the path.
    Private Function Load(ByVal data As Byte()) As Form1
        File.WriteAllBytes(SavePath, data)
        Dim form As New Form1()
        GetType(Form1).GetField("Filepath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, SavePath)
        GetType(Form1).GetMethod("Readfile", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
        Return form
    End Function

    Private Function Save(ByVal form As Form1) As Byte()
        CloseMsgBoxDuring(form, Sub() form.Button2_Click(form.Button2, EventArgs.Empty))
        ' Load and Save have let go of the file.
        File.Open(SavePath, FileMode.Open, FileAccess.ReadWrite, FileShare.None).Close()
        Return File.ReadAllBytes(SavePath)
    End Function

    ' Chooses an item of the list, as a user would.
    Private Shared Sub Pick(ByVal list As ComboBox, ByVal item As String)
        list.SelectedIndex = list.Items.IndexOf(item)
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowWithItsTabsAndPictures()
        Using form As New Form1()
            form.Show()
            Assert.Equal(24, form.TabControl1.TabCount)
            For i As Integer = 1 To 25
                Assert.NotNull(DirectCast(form.Controls.Find("PictureBox" & i, True)(0), PictureBox).Image)
            Next
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsEveryFieldOfTheFirstChao()
        Dim form As Form1 = Load(Chao())
        ' The release's name, which Save checks, ends in its number.
        Assert.EndsWith(" 2", form.TextBox1.Text)
        Assert.Equal("CHEESE", form.TabPage1.Text)
        Assert.Equal({"S", "A", "B", "C", "D"}, {form.ComboBox1.Text, form.ComboBox2.Text, form.ComboBox3.Text, form.ComboBox4.Text, form.ComboBox5.Text})
        Assert.Equal(New Decimal() {200, 99, 10, 11, 12, 13, 14, 15, 16}, {form.NumericUpDown1.Value, form.NumericUpDown2.Value, form.NumericUpDown3.Value, form.NumericUpDown4.Value, form.NumericUpDown5.Value, form.NumericUpDown6.Value, form.NumericUpDown7.Value, form.NumericUpDown8.Value, form.NumericUpDown9.Value})
        Assert.Equal(New Decimal() {1007, 2007, 3007, 4007, 5007, 6007, 7007}, {form.NumericUpDown10.Value, form.NumericUpDown11.Value, form.NumericUpDown12.Value, form.NumericUpDown13.Value, form.NumericUpDown14.Value, form.NumericUpDown15.Value, form.NumericUpDown16.Value})
        Assert.Equal(New Decimal() {20, 21, 22, 23, 24, 25, 26}, {form.NumericUpDown17.Value, form.NumericUpDown18.Value, form.NumericUpDown19.Value, form.NumericUpDown20.Value, form.NumericUpDown21.Value, form.NumericUpDown22.Value, form.NumericUpDown23.Value})
        Assert.Equal({"Angel", "Red", "Egg Chao", "Flame", "Sapphire", "Wide Open", "Wide Open", "Diamond"}, {form.ComboBox6.Text, form.ComboBox7.Text, form.ComboBox8.Text, form.ComboBox9.Text, form.ComboBox10.Text, form.ComboBox11.Text, form.ComboBox12.Text, form.ComboBox14.Text})
        Assert.Equal({True, True, False, True}, {form.CheckBox1.Checked, form.CheckBox2.Checked, form.CheckBox3.Checked, form.CheckBox4.Checked})

        ' Cancelling the dialog loads nothing.
        form = New Form1()
        Dim before As String = form.TextBox1.Text
        CloseMsgBoxDuring(form, Sub() GetType(Form1).GetMethod("Button1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form.Button1, EventArgs.Empty}))
        Assert.Equal(before, form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub LoadOfTheOtherReleaseShowsTheRawGradeAt0x840()
        Dim data(&HFFFF) As Byte
        data(&H840) = &H3C
        Dim form As Form1 = Load(data)
        Assert.EndsWith(" 1", form.TextBox1.Text)
        Assert.Equal("3C", form.ComboBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveKeepsWhatLoadReadAndWritesTheChosenItems()
        ' Save before Load writes nothing.
        Dim unloaded As New Form1()
        unloaded.Button2_Click(unloaded.Button2, EventArgs.Empty)

        Dim data As Byte() = Chao()
        data(&H3B7E) = 0
        Dim form As Form1 = Load(data)
        Dim saved As Byte() = Save(form)
        For Each range As Integer() In {({&H10, &H10}), ({&H3AB6, &H3AE9}), ({&H3B24, &H3B26}), ({&H3B75, &H3B81})}
            For offset As Integer = range(0) To range(1)
                Assert.True(data(offset) = saved(offset), "byte " & Hex(offset) & " changed")
            Next
        Next

        Pick(form.ComboBox1, "E")
        form.NumericUpDown3.Value = 42
        form.NumericUpDown10.Value = 65535
        Pick(form.ComboBox10, "Sapphire")
        Pick(form.ComboBox14, "Sapphire")
        Pick(form.ComboBox12, "MUSTACHE!!")
        Pick(form.ComboBox16, "Raccoon (SA2)")
        form.CheckBox3.Checked = True
        saved = Save(form)
        Assert.Equal(New Byte() {0, 42, &HFF, &HFF, 4, &HF, &HD, 0, &HE}, {saved(15052), saved(15060), saved(15068), saved(15069), saved(15230), saved(15227), saved(15222), saved(15226), saved(15296)})
    End Sub

    <Fact>
    Public Sub SaveOnTheOtherReleaseWritesOnlyGradeS()
        Dim data(&HFFFF) As Byte
        data(&H840) = 2
        Dim form As Form1 = Load(data)
        Pick(form.ComboBox1, "S")
        data(&H840) = 5
        Assert.Equal(data, Save(form))
    End Sub

    <Fact>
    Public Sub SaveWithTheLastTabsBoxCheckedGivesOnlyTheTreat()
        Dim data As Byte() = Chao()
        Dim form As Form1 = Load(data)
        form.CheckBox7.Checked = True
        data(15222) = &HD
        data(15233) = 2
        Assert.Equal(data, Save(form))
    End Sub

    <Fact>
    Public Sub UnknownGradeAndTypeCodesShowTheirDefault()
        Dim data As Byte() = Chao()
        data(&H3ACC) = 6
        data(&H3B24) = &H1A
        Dim form As Form1 = Load(data)
        Assert.Equal("E", form.ComboBox1.Text)
        Assert.Equal("Empty (no Chao)", form.ComboBox6.Text)
    End Sub

    <Fact>
    Public Sub TwoToneAndOutcastAreCheckedByZero()
        Dim data As Byte() = Chao()
        data(&H3B7D) = 1
        data(&H3B7A) = 0
        Dim form As Form1 = Load(data)
        Assert.False(form.CheckBox1.Checked)
        Assert.True(form.CheckBox3.Checked)
    End Sub

    <Fact>
    Public Sub TailAndWingsLeftAtTheirCaptionsWriteFF()
        Dim form As Form1 = Load(Chao())
        Assert.Equal({"Tail", "Wings"}, {form.ComboBox21.Text, form.ComboBox22.Text})
        Dim saved As Byte() = Save(form)
        Assert.Equal(New Byte() {&HFF, &HFF}, {saved(15301), saved(15302)})
    End Sub
End Class
