' Loads one save file named by Filepath into the form's controls by reading fixed byte offsets
' with a PackageIO Reader. ReadChao1 opens the reader, tests the byte at offset 0x10 to pick one
' of two layouts, then sets Position to each known offset and turns the byte or 16-bit word found
' there into a control value. Enumerated codes become display labels through If/ElseIf chains, and
' each chain falls back to a default label for codes it does not list. The reader is the only
' state shared across these steps, and it is closed once at the end of the method.
Imports PackageIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and the first branch
    ''' of ReadChao1 below writes a value into each one declared here.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Reads the whole record in one pass, with no return value; results appear only in the
    ''' controls. Offsets used by the first branch range from 0x3AB6 up to 0x3B81, so the file must
    ''' reach at least that far for every read to have data.
    ''' </summary>
    Private Sub ReadChao1()
        ' The reader is opened directly on Filepath, so that path has to be set before this method
        ' is called.
        Dim reader As New Reader(Filepath)
        ' The byte at 0x10 chooses the layout: only the exact hex text "32" takes the long first
        ' branch, and any other value takes the short Else branch.
        reader.Position = &H10
        ' TextBox1 briefly holds the raw hex text so the If below can test it, then both branches
        ' overwrite it with a title label.
        TextBox1.Text = reader.ReadHex(&H1)
        If TextBox1.Text = "32" Then
            TextBox1.Text = "Sonic Adventure 2"
            reader.Position = &H3AB6
            ' Six bytes starting at 0x3AB6 are decoded as ASCII and shown as the tab caption.
            TabPage1.Text = reader.ReadASCII(6)
            ' Five consecutive bytes, 0x3ACC through 0x3AD0, each go through the same grade
            ' mapping into ComboBox1 to ComboBox5 in that order.
            reader.Position = &H3ACC
            ComboBox1.Text = reader.ReadHex(&H1)
            ' The comparisons expect ReadHex to give two-digit uppercase text: "05" maps to "S"
            ' and so on down to "00", which maps to "E". Any other code also shows "E", so a byte
            ' of 0x07, read as "07", looks the same as 0x00.
            If ComboBox1.Text = "05" Then
                ComboBox1.Text = "S"
            ElseIf ComboBox1.Text = "04" Then
                ComboBox1.Text = "A"
            ElseIf ComboBox1.Text = "03" Then
                ComboBox1.Text = "B"
            ElseIf ComboBox1.Text = "02" Then
                ComboBox1.Text = "C"
            ElseIf ComboBox1.Text = "01" Then
                ComboBox1.Text = "D"
            ElseIf ComboBox1.Text = "00" Then
                ComboBox1.Text = "E"
            Else
                ComboBox1.Text = "E"
            End If
            reader.Position = &H3ACD
            ComboBox2.Text = reader.ReadHex(&H1)
            If ComboBox2.Text = "05" Then
                ComboBox2.Text = "S"
            ElseIf ComboBox2.Text = "04" Then
                ComboBox2.Text = "A"
            ElseIf ComboBox2.Text = "03" Then
                ComboBox2.Text = "B"
            ElseIf ComboBox2.Text = "02" Then
                ComboBox2.Text = "C"
            ElseIf ComboBox2.Text = "01" Then
                ComboBox2.Text = "D"
            ElseIf ComboBox2.Text = "00" Then
                ComboBox2.Text = "E"
            Else
                ComboBox2.Text = "E"
            End If
            reader.Position = &H3ACE
            ComboBox3.Text = reader.ReadHex(&H1)
            If ComboBox3.Text = "05" Then
                ComboBox3.Text = "S"
            ElseIf ComboBox3.Text = "04" Then
                ComboBox3.Text = "A"
            ElseIf ComboBox3.Text = "03" Then
                ComboBox3.Text = "B"
            ElseIf ComboBox3.Text = "02" Then
                ComboBox3.Text = "C"
            ElseIf ComboBox3.Text = "01" Then
                ComboBox3.Text = "D"
            ElseIf ComboBox3.Text = "00" Then
                ComboBox3.Text = "E"
            Else
                ComboBox3.Text = "E"
            End If
            reader.Position = &H3ACF
            ComboBox4.Text = reader.ReadHex(&H1)
            If ComboBox4.Text = "05" Then
                ComboBox4.Text = "S"
            ElseIf ComboBox4.Text = "04" Then
                ComboBox4.Text = "A"
            ElseIf ComboBox4.Text = "03" Then
                ComboBox4.Text = "B"
            ElseIf ComboBox4.Text = "02" Then
                ComboBox4.Text = "C"
            ElseIf ComboBox4.Text = "01" Then
                ComboBox4.Text = "D"
            ElseIf ComboBox4.Text = "00" Then
                ComboBox4.Text = "E"
            Else
                ComboBox4.Text = "E"
            End If
            reader.Position = &H3AD0
            ComboBox5.Text = reader.ReadHex(&H1)
            If ComboBox5.Text = "05" Then
                ComboBox5.Text = "S"
            ElseIf ComboBox5.Text = "04" Then
                ComboBox5.Text = "A"
            ElseIf ComboBox5.Text = "03" Then
                ComboBox5.Text = "B"
            ElseIf ComboBox5.Text = "02" Then
                ComboBox5.Text = "C"
            ElseIf ComboBox5.Text = "01" Then
                ComboBox5.Text = "D"
            ElseIf ComboBox5.Text = "00" Then
                ComboBox5.Text = "E"
            Else
                ComboBox5.Text = "E"
            End If
            ' Single bytes from 0x3AD1 to 0x3ADA fill NumericUpDown1 to NumericUpDown9, skipping
            ' 0x3AD3 and 0x3ADB. Setting Value throws ArgumentOutOfRangeException unless the
            ' control's Minimum and Maximum cover 0 to 255.
            reader.Position = &H3AD1
            NumericUpDown1.Value = reader.ReadUInt8
            reader.Position = &H3AD2
            NumericUpDown2.Value = reader.ReadUInt8
            reader.Position = &H3AD4
            NumericUpDown3.Value = reader.ReadUInt8
            reader.Position = &H3AD5
            NumericUpDown4.Value = reader.ReadUInt8
            reader.Position = &H3AD6
            NumericUpDown5.Value = reader.ReadUInt8
            reader.Position = &H3AD7
            NumericUpDown6.Value = reader.ReadUInt8
            reader.Position = &H3AD8
            NumericUpDown7.Value = reader.ReadUInt8
            reader.Position = &H3AD9
            NumericUpDown8.Value = reader.ReadUInt8
            reader.Position = &H3ADA
            NumericUpDown9.Value = reader.ReadUInt8
            ' From 0x3ADC the fields are two bytes wide, so Position steps by 2 up to 0x3AE8 for
            ' NumericUpDown10 to NumericUpDown16. The byte order is whatever Reader.ReadUInt16
            ' uses, and each control's Maximum must reach 65535 to accept every value the read can
            ' produce.
            reader.Position = &H3ADC
            NumericUpDown10.Value = reader.ReadUInt16
            reader.Position = &H3ADE
            NumericUpDown11.Value = reader.ReadUInt16
            reader.Position = &H3AE0
            NumericUpDown12.Value = reader.ReadUInt16
            reader.Position = &H3AE2
            NumericUpDown13.Value = reader.ReadUInt16
            reader.Position = &H3AE4
            NumericUpDown14.Value = reader.ReadUInt16
            reader.Position = &H3AE6
            NumericUpDown15.Value = reader.ReadUInt16
            reader.Position = &H3AE8
            NumericUpDown16.Value = reader.ReadUInt16
            ' Position is set before every read, which lets this block jump back to 0x3AC4 through
            ' 0x3ACA, an area just before the grade bytes. No read depends on where the previous
            ' one left the reader, so these blocks can be reordered safely.
            reader.Position = &H3AC4
            NumericUpDown17.Value = reader.ReadUInt8
            reader.Position = &H3AC5
            NumericUpDown18.Value = reader.ReadUInt8
            reader.Position = &H3AC6
            NumericUpDown19.Value = reader.ReadUInt8
            reader.Position = &H3AC7
            NumericUpDown20.Value = reader.ReadUInt8
            reader.Position = &H3AC8
            NumericUpDown21.Value = reader.ReadUInt8
            reader.Position = &H3AC9
            NumericUpDown22.Value = reader.ReadUInt8
            reader.Position = &H3ACA
            NumericUpDown23.Value = reader.ReadUInt8
            ' The type code at 0x3B24 is matched exactly, so the codes "03" and "04", though
            ' tested last, still map to their own labels. Codes from 0x1A upward are not listed
            ' and show the same label as "00".
            reader.Position = &H3B24
            ComboBox6.Text = reader.ReadHex(&H1)
            If ComboBox6.Text = "00" Then
                ComboBox6.Text = "Empty (no Chao)"
            ElseIf ComboBox6.Text = "01" Then
                ComboBox6.Text = " Unborn Egg"
            ElseIf ComboBox6.Text = "02" Then
                ComboBox6.Text = "Baby"
            ElseIf ComboBox6.Text = "05" Then
                ComboBox6.Text = "Neutral Normal"
            ElseIf ComboBox6.Text = "06" Then
                ComboBox6.Text = "Hero Normal"
            ElseIf ComboBox6.Text = "07" Then
                ComboBox6.Text = "Dark Normal"
            ElseIf ComboBox6.Text = "08" Then
                ComboBox6.Text = "Neutral Swim"
            ElseIf ComboBox6.Text = "09" Then
                ComboBox6.Text = "Hero Swim"
            ElseIf ComboBox6.Text = "0A" Then
                ComboBox6.Text = "Dark Swim"
            ElseIf ComboBox6.Text = "0B" Then
                ComboBox6.Text = "Neutral Fly"
            ElseIf ComboBox6.Text = "0C" Then
                ComboBox6.Text = "Hero Fly"
            ElseIf ComboBox6.Text = "0D" Then
                ComboBox6.Text = "Dark Fly"
            ElseIf ComboBox6.Text = "0E" Then
                ComboBox6.Text = "Neutral Run"
            ElseIf ComboBox6.Text = "0F" Then
                ComboBox6.Text = "Hero Run"
            ElseIf ComboBox6.Text = "10" Then
                ComboBox6.Text = "Dark Run"
            ElseIf ComboBox6.Text = "11" Then
                ComboBox6.Text = "Neutral Power"
            ElseIf ComboBox6.Text = "12" Then
                ComboBox6.Text = "Hero Power"
            ElseIf ComboBox6.Text = "13" Then
                ComboBox6.Text = "Dark Power"
            ElseIf ComboBox6.Text = "14" Then
                ComboBox6.Text = "Chaos"
            ElseIf ComboBox6.Text = "15" Then
                ComboBox6.Text = "Angel"
            ElseIf ComboBox6.Text = "16" Then
                ComboBox6.Text = "Devil"
            ElseIf ComboBox6.Text = "17" Then
                ComboBox6.Text = "Tails"
            ElseIf ComboBox6.Text = "18" Then
                ComboBox6.Text = "Knuckles"
            ElseIf ComboBox6.Text = "19" Then
                ComboBox6.Text = "Amy"
            ElseIf ComboBox6.Text = "03" Then
                ComboBox6.Text = "Invisible (USE AT YOUR OWN RISK)"
            ElseIf ComboBox6.Text = "04" Then
                ComboBox6.Text = "Invisible 2 (USE AT YOUR OWN RISK)"
            Else
                ComboBox6.Text = "Empty (no Chao)"
            End If
            ' Colour codes 0x00 through 0x10 each have a label. Any byte above 0x10, for example
            ' 0x11 read as "11", falls to the Else and shows "Normal", the same as 0x00.
            reader.Position = &H3B7C
            ComboBox7.Text = reader.ReadHex(&H1)
            If ComboBox7.Text = "00" Then
                ComboBox7.Text = "Normal"
            ElseIf ComboBox7.Text = "01" Then
                ComboBox7.Text = "Yellow"
            ElseIf ComboBox7.Text = "02" Then
                ComboBox7.Text = "White"
            ElseIf ComboBox7.Text = "03" Then
                ComboBox7.Text = "Brown"
            ElseIf ComboBox7.Text = "04" Then
                ComboBox7.Text = "Sky Blue"
            ElseIf ComboBox7.Text = "05" Then
                ComboBox7.Text = "Pink"
            ElseIf ComboBox7.Text = "06" Then
                ComboBox7.Text = "Blue"
            ElseIf ComboBox7.Text = "07" Then
                ComboBox7.Text = "Grey"
            ElseIf ComboBox7.Text = "08" Then
                ComboBox7.Text = "Green"
            ElseIf ComboBox7.Text = "09" Then
                ComboBox7.Text = "Red"
            ElseIf ComboBox7.Text = "0A" Then
                ComboBox7.Text = "Lime Green"
            ElseIf ComboBox7.Text = "0B" Then
                ComboBox7.Text = "Purple"
            ElseIf ComboBox7.Text = "0C" Then
                ComboBox7.Text = "Orange"
            ElseIf ComboBox7.Text = "0D" Then
                ComboBox7.Text = "Black"
            ElseIf ComboBox7.Text = "0E" Then
                ComboBox7.Text = "Baby Blue"
            ElseIf ComboBox7.Text = "0F" Then
                ComboBox7.Text = "Dark Blue"
            ElseIf ComboBox7.Text = "10" Then
                ComboBox7.Text = "Dark Grey"
            Else
                ComboBox7.Text = "Normal"
            End If

            ' Only "01" and "02" have labels of their own here. A 0x00 byte and every other
            ' unlisted code show the default third label.
            reader.Position = &H3B81
            ComboBox8.Text = reader.ReadHex(&H1)
            If ComboBox8.Text = "01" Then
                ComboBox8.Text = "Egg Chao"
            ElseIf ComboBox8.Text = "02" Then
                ComboBox8.Text = "Omochao"
            Else
                ComboBox8.Text = "Chao"
            End If

            ' The byte at 0x3B77 is mapped the same way: "01" and "02" get their own labels, and
            ' every other code, including "00", shows "Normal Ball".
            reader.Position = &H3B77
            ComboBox9.Text = reader.ReadHex(&H1)
            If ComboBox9.Text = "01" Then
                ComboBox9.Text = "Flame"
            ElseIf ComboBox9.Text = "02" Then
                ComboBox9.Text = "No Ball"
            Else
                ComboBox9.Text = "Normal Ball"
            End If
            ' The chain has no entries for "0D" and "0E". Those two codes, and anything above
            ' 0x10, display "Normal", just as 0x00 does.
            reader.Position = &H3B7E
            ComboBox10.Text = reader.ReadHex(&H1)
            If ComboBox10.Text = "00" Then
                ComboBox10.Text = "Normal"
            ElseIf ComboBox10.Text = "01" Then
                ComboBox10.Text = "Gold"
            ElseIf ComboBox10.Text = "02" Then
                ComboBox10.Text = "Silver"
            ElseIf ComboBox10.Text = "03" Then
                ComboBox10.Text = "Ruby"
            ElseIf ComboBox10.Text = "04" Then
                ComboBox10.Text = "Sapphire"
            ElseIf ComboBox10.Text = "05" Then
                ComboBox10.Text = "Emerald"
            ElseIf ComboBox10.Text = "06" Then
                ComboBox10.Text = "Amethyst"
            ElseIf ComboBox10.Text = "07" Then
                ComboBox10.Text = "Aquamarine"
            ElseIf ComboBox10.Text = "08" Then
                ComboBox10.Text = "Garnet"
            ElseIf ComboBox10.Text = "09" Then
                ComboBox10.Text = "Onyx"
            ElseIf ComboBox10.Text = "0A" Then
                ComboBox10.Text = "Peridot"
            ElseIf ComboBox10.Text = "0B" Then
                ComboBox10.Text = "Topaz"
            ElseIf ComboBox10.Text = "0C" Then
                ComboBox10.Text = "Pearl"
            ElseIf ComboBox10.Text = "0F" Then
                ComboBox10.Text = "Glass"
            ElseIf ComboBox10.Text = "10" Then
                ComboBox10.Text = "Moon"
            Else
                ComboBox10.Text = "Normal"
            End If
            ' Eye codes run from "00" to "0D" but "08" is not listed. A byte of 0x08, or one above
            ' 0x0D, therefore shows "Normal".
            reader.Position = &H3B75
            ComboBox11.Text = reader.ReadHex(&H1)
            If ComboBox11.Text = "00" Then
                ComboBox11.Text = "Normal"
            ElseIf ComboBox11.Text = "01" Then
                ComboBox11.Text = "Closed Tight"
            ElseIf ComboBox11.Text = "02" Then
                ComboBox11.Text = "Closed"
            ElseIf ComboBox11.Text = "03" Then
                ComboBox11.Text = "Closed (sleepy)"
            ElseIf ComboBox11.Text = "04" Then
                ComboBox11.Text = "Happy"
            ElseIf ComboBox11.Text = "05" Then
                ComboBox11.Text = "Wide Open"
            ElseIf ComboBox11.Text = "06" Then
                ComboBox11.Text = "Radial"
            ElseIf ComboBox11.Text = "07" Then
                ComboBox11.Text = "Sleeping"
            ElseIf ComboBox11.Text = "09" Then
                ComboBox11.Text = "Half Closed"
            ElseIf ComboBox11.Text = "0A" Then
                ComboBox11.Text = "Mad"
            ElseIf ComboBox11.Text = "0B" Then
                ComboBox11.Text = "Chaos Eyes"
            ElseIf ComboBox11.Text = "0C" Then
                ComboBox11.Text = "Angel Eyes"
            ElseIf ComboBox11.Text = "0D" Then
                ComboBox11.Text = "Devil Eyes"
            Else
                ComboBox11.Text = "Normal"
            End If
            ' Mouth codes "07", "0A" and "0C" are not listed, nor is anything above "0D". Each of
            ' those shows "No Mouth", the same label as "00".
            reader.Position = &H3B76
            ComboBox12.Text = reader.ReadHex(&H1)
            If ComboBox12.Text = "00" Then
                ComboBox12.Text = "No Mouth"
            ElseIf ComboBox12.Text = "01" Then
                ComboBox12.Text = "Grin"
            ElseIf ComboBox12.Text = "02" Then
                ComboBox12.Text = "Yawn"
            ElseIf ComboBox12.Text = "03" Then
                ComboBox12.Text = "Smile"
            ElseIf ComboBox12.Text = "04" Then
                ComboBox12.Text = "Frown"
            ElseIf ComboBox12.Text = "05" Then
                ComboBox12.Text = "Open Smile"
            ElseIf ComboBox12.Text = "06" Then
                ComboBox12.Text = "Crying"
            ElseIf ComboBox12.Text = "08" Then
                ComboBox12.Text = "Squigly"
            ElseIf ComboBox12.Text = "09" Then
                ComboBox12.Text = "Mean Frown"
            ElseIf ComboBox12.Text = "0B" Then
                ComboBox12.Text = "Wide Open"
            ElseIf ComboBox12.Text = "0D" Then
                ComboBox12.Text = "MUSTACHE!!"
            Else
                ComboBox12.Text = "No Mouth"
            End If

            ' This group of offsets is read out of ascending order: 0x3B75, 0x3B76, 0x3B77,
            ' 0x3B7B, 0x3B7C, 0x3B7E, then 0x3B81. That works only because Position is set
            ' explicitly each time. In this chain "0D" is not listed and shows "None".
            reader.Position = &H3B7B
            ComboBox14.Text = reader.ReadHex(&H1)
            If ComboBox14.Text = "00" Then
                ComboBox14.Text = "None"
            ElseIf ComboBox14.Text = "01" Then
                ComboBox14.Text = "Aquamarine"
            ElseIf ComboBox14.Text = "02" Then
                ComboBox14.Text = "Topaz"
            ElseIf ComboBox14.Text = "03" Then
                ComboBox14.Text = "Peridot"
            ElseIf ComboBox14.Text = "04" Then
                ComboBox14.Text = "Garnet"
            ElseIf ComboBox14.Text = "05" Then
                ComboBox14.Text = "Onyx"
            ElseIf ComboBox14.Text = "06" Then
                ComboBox14.Text = "Diamond"
            ElseIf ComboBox14.Text = "07" Then
                ComboBox14.Text = "Beginner Race"
            ElseIf ComboBox14.Text = "08" Then
                ComboBox14.Text = "Challenge Race"
            ElseIf ComboBox14.Text = "09" Then
                ComboBox14.Text = "Hero Race"
            ElseIf ComboBox14.Text = "0A" Then
                ComboBox14.Text = "Dark Race"
            ElseIf ComboBox14.Text = "0B" Then
                ComboBox14.Text = "Pearl"
            ElseIf ComboBox14.Text = "0C" Then
                ComboBox14.Text = "Amethyst"
            ElseIf ComboBox14.Text = "0E" Then
                ComboBox14.Text = "Emerald"
            ElseIf ComboBox14.Text = "0F" Then
                ComboBox14.Text = "Ruby"
            ElseIf ComboBox14.Text = "10" Then
                ComboBox14.Text = "Sapphire"
            Else
                ComboBox14.Text = "None"
            End If
            reader.Position = &H3B7D
            CheckBox1.Checked = reader.ReadHex(&H1)
            If CheckBox1.Checked = "00" Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If
            reader.Position = &H3B7F
            CheckBox2.Checked = reader.ReadHex(&H1)
            If CheckBox2.Checked = "01" Then
                CheckBox2.Checked = True
            Else
                CheckBox2.Checked = False
            End If
            reader.Position = &H3B7A
            CheckBox3.Checked = reader.ReadHex(&H1)
            If CheckBox3.Checked = "00" Then
                CheckBox3.Checked = True
            Else
                CheckBox3.Checked = False
            End If

            reader.Position = &H3B26
            CheckBox4.Checked = (reader.ReadUInt8 <> 0)
            If CheckBox4.Checked = "255" Then
                CheckBox4.Checked = True
            Else
                CheckBox4.Checked = False
            End If
        Else
            ' Every file whose byte at 0x10 is not "32" takes this branch. Only the byte at 0x840
            ' is read, into ComboBox1 as raw hex text with no label mapping, and all other
            ' controls keep the values they already held.
            TextBox1.Text = "Sonic Adventure 1"
            reader.Position = &H840
            ComboBox1.Text = reader.ReadHex(&H1)
        End If
        ' Reached after either branch. An exception thrown by any earlier read or control
        ' assignment leaves the method before this call.
        reader.Close()
    End Sub

End Class
