Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Writes the editor's controls back into the file at Filepath, branching on the release name
    ''' that ReadChao1 leaves in TextBox1. Offsets here are decimal but match ReadChao1's hex ones:
    ''' for example, 15052 is 0x3ACC. If TextBox1 holds neither exact release name, no branch runs
    ''' and the file is opened and closed without any byte changing. So ReadChao1 must have run on
    ''' the same file first, and TextBox1 must not have been edited to other text.
    ''' </summary>
    Private Sub WriteChao1()
        ' FileMode.Open needs the file to exist already. Writing with FileAccess.Write overwrites
        ' bytes in place and does not truncate, so every byte this method skips keeps its old
        ' value. Endian.Little sets the byte order for the multi-byte writes further down.
        ' FileShare.ReadWrite lets other handles keep the file open while this writer holds it.
        Dim EditWriter As New PackageIO.Writer(Filepath, PackageIO.Endian.Little, 0, System.IO.FileMode.Open, System.IO.FileAccess.Write, System.IO.FileShare.ReadWrite)

        'Sonic Adventure 2 = 15052
        If TextBox1.Text = "Sonic Adventure 2" Then
            ' Turns the grade letter back into the byte that ReadChao1 decoded: S = 05 down to E =
            ' 00. For example, "B" writes 03 at 15052 (0x3ACC), and ReadChao1 shows that byte as
            ' "B" again. The Else branch also writes 00, so any text that is not one of the six
            ' letters is stored as an E. That includes an empty box and a raw hex value left in
            ' the box.
            If ComboBox1.Text = "S" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("05")
            ElseIf ComboBox1.Text = "A" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("04")
            ElseIf ComboBox1.Text = "B" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("03")
            ElseIf ComboBox1.Text = "C" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("02")
            ElseIf ComboBox1.Text = "D" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("01")
            ElseIf ComboBox1.Text = "E" Then
                EditWriter.Position = 15052
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15052
                EditWriter.WriteHex("00")
            End If

            'Swim
            If ComboBox2.Text = "S" Then
                ' This grade byte is 15053 (0x3ACD), right after the previous one. It uses the
                ' same letter-to-byte table, and unknown text falls back to 00.
                EditWriter.Position = 15053
                EditWriter.WriteHex("05")
            ElseIf ComboBox2.Text = "A" Then
                EditWriter.Position = 15053
                EditWriter.WriteHex("04")
            ElseIf ComboBox2.Text = "B" Then
                EditWriter.Position = 15053
                EditWriter.WriteHex("03")
            ElseIf ComboBox2.Text = "C" Then
                EditWriter.Position = 15053
                EditWriter.WriteHex("02")
            ElseIf ComboBox2.Text = "D" Then
                EditWriter.Position = 15053
                EditWriter.WriteHex("01")
            ElseIf ComboBox2.Text = "E" Then
                EditWriter.Position = 15053
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15053
                EditWriter.WriteHex("00")
            End If

            'Fly
            If ComboBox3.Text = "S" Then
                ' This grade byte is 15054 (0x3ACE). It is mapped the same way as the two grades
                ' before it.
                EditWriter.Position = 15054
                EditWriter.WriteHex("05")
            ElseIf ComboBox3.Text = "A" Then
                EditWriter.Position = 15054
                EditWriter.WriteHex("04")
            ElseIf ComboBox3.Text = "B" Then
                EditWriter.Position = 15054
                EditWriter.WriteHex("03")
            ElseIf ComboBox3.Text = "C" Then
                EditWriter.Position = 15054
                EditWriter.WriteHex("02")
            ElseIf ComboBox3.Text = "D" Then
                EditWriter.Position = 15054
                EditWriter.WriteHex("01")
            ElseIf ComboBox3.Text = "E" Then
                EditWriter.Position = 15054
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15054
                EditWriter.WriteHex("00")
            End If

            'Run
            If ComboBox4.Text = "S" Then
                ' This grade byte is 15055 (0x3ACF). It is mapped the same way as the other
                ' grades.
                EditWriter.Position = 15055
                EditWriter.WriteHex("05")
            ElseIf ComboBox4.Text = "A" Then
                EditWriter.Position = 15055
                EditWriter.WriteHex("04")
            ElseIf ComboBox4.Text = "B" Then
                EditWriter.Position = 15055
                EditWriter.WriteHex("03")
            ElseIf ComboBox4.Text = "C" Then
                EditWriter.Position = 15055
                EditWriter.WriteHex("02")
            ElseIf ComboBox4.Text = "D" Then
                EditWriter.Position = 15055
                EditWriter.WriteHex("01")
            ElseIf ComboBox4.Text = "E" Then
                EditWriter.Position = 15055
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15055
                EditWriter.WriteHex("00")
            End If

            'Power
            If ComboBox5.Text = "S" Then
                ' This grade byte is 15056 (0x3AD0), the last of the five adjoining grade bytes
                ' from 15052 to 15056.
                EditWriter.Position = 15056
                EditWriter.WriteHex("05")
            ElseIf ComboBox5.Text = "A" Then
                EditWriter.Position = 15056
                EditWriter.WriteHex("04")
            ElseIf ComboBox5.Text = "B" Then
                EditWriter.Position = 15056
                EditWriter.WriteHex("03")
            ElseIf ComboBox5.Text = "C" Then
                EditWriter.Position = 15056
                EditWriter.WriteHex("02")
            ElseIf ComboBox5.Text = "D" Then
                EditWriter.Position = 15056
                EditWriter.WriteHex("01")
            ElseIf ComboBox5.Text = "E" Then
                EditWriter.Position = 15056
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15056
                EditWriter.WriteHex("00")
            End If

            'Rarity
            EditWriter.Position = 15057
            ' The control's Value is a Decimal and becomes a single byte at 15057 (0x3AD1). The
            ' control's Minimum and Maximum are therefore the only limit on what is written here.
            EditWriter.WriteUInt8(NumericUpDown1.Value)
            'Level
            EditWriter.Position = 15058
            ' 15058 (0x3AD2) is the second single-byte level. 15059 is skipped, the same gap that
            ' ReadChao1 leaves at 0x3AD3.
            EditWriter.WriteUInt8(NumericUpDown2.Value)

            'Hat Memory
            EditWriter.Position = 15060
            ' The seven single-byte values run from 15060 to 15066, which is 0x3AD4 to 0x3ADA, one
            ' byte each. 15067 is then skipped before the 16-bit block begins.
            EditWriter.WriteUInt8(NumericUpDown3.Value)

            'Glasses Memory
            EditWriter.Position = 15061
            EditWriter.WriteUInt8(NumericUpDown4.Value)

            'Gloves Memory
            EditWriter.Position = 15062
            EditWriter.WriteUInt8(NumericUpDown5.Value)

            'Headphones Memory
            EditWriter.Position = 15063
            EditWriter.WriteUInt8(NumericUpDown6.Value)

            'Party Hat Memory
            EditWriter.Position = 15064
            EditWriter.WriteUInt8(NumericUpDown7.Value)

            'Sungalsses Memory
            EditWriter.Position = 15065
            EditWriter.WriteUInt8(NumericUpDown8.Value)

            'Earrings Memory
            EditWriter.Position = 15066
            EditWriter.WriteUInt8(NumericUpDown9.Value)

            'Animal 1
            EditWriter.Position = 15068
            ' Each 16-bit value takes two bytes, written low byte first because the writer was
            ' opened little-endian. For example, 300 is 0x012C, so 2C goes to 15068 and 01 to
            ' 15069. That is why the next value starts at 15070.
            EditWriter.WriteUInt16(NumericUpDown10.Value)

            'Animal 2
            EditWriter.Position = 15070
            EditWriter.WriteUInt16(NumericUpDown11.Value)

            'Animal 3
            EditWriter.Position = 15072
            EditWriter.WriteUInt16(NumericUpDown12.Value)

            'Animal 4
            EditWriter.Position = 15074
            EditWriter.WriteUInt16(NumericUpDown13.Value)

            'Animal 5
            EditWriter.Position = 15076
            EditWriter.WriteUInt16(NumericUpDown14.Value)

            'Animal 6
            EditWriter.Position = 15078
            EditWriter.WriteUInt16(NumericUpDown15.Value)

            'Animal 7
            EditWriter.Position = 15080
            ' This is the last of the seven 16-bit values. It covers 15080 and 15081, which is
            ' 0x3AE8 to 0x3AE9.
            EditWriter.WriteUInt16(NumericUpDown16.Value)

            'Current Life Stage
            If ComboBox6.Text = "Empty (no Chao)" Then
                ' Life stage byte at 15140 (0x3B24). Names map to the same codes that ReadChao1
                ' uses, including 03 and 04 for the two Invisible entries near the end of the
                ' chain. Text that matches no branch writes 01, not 00.
                EditWriter.Position = 15140
                EditWriter.WriteHex("00")
            ElseIf ComboBox6.Text = "Unborn Egg" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("01")
            ElseIf ComboBox6.Text = "Baby" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("02")
            ElseIf ComboBox6.Text = "Neutral Normal" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("05")
            ElseIf ComboBox6.Text = "Hero Normal" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("06")
            ElseIf ComboBox6.Text = "Dark Normal" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("07")
            ElseIf ComboBox6.Text = "Neutral Swim" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("08")
            ElseIf ComboBox6.Text = "Hero Swim" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("09")
            ElseIf ComboBox6.Text = "Dark Swim" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0A")
            ElseIf ComboBox6.Text = "Neutral Fly" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0B")
            ElseIf ComboBox6.Text = "Hero Fly" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0C")
            ElseIf ComboBox6.Text = "Dark Fly" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0D")
            ElseIf ComboBox6.Text = "Neutral Run" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0E")
            ElseIf ComboBox6.Text = "Hero Run" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("0F")
            ElseIf ComboBox6.Text = "Dark Run" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("10")
            ElseIf ComboBox6.Text = "Neutral Power" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("11")
            ElseIf ComboBox6.Text = "Hero Power" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("12")
            ElseIf ComboBox6.Text = "Dark Power" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("13")
            ElseIf ComboBox6.Text = "Chaos" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("14")
            ElseIf ComboBox6.Text = "Angel" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("15")
            ElseIf ComboBox6.Text = "Devil" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("16")
            ElseIf ComboBox6.Text = "Tails" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("17")
            ElseIf ComboBox6.Text = "Knuckles" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("18")
            ElseIf ComboBox6.Text = "Amy" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("19")
            ElseIf ComboBox6.Text = "Invisible (USE AT YOUR OWN RISK)" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("03")
            ElseIf ComboBox6.Text = "Invisible 2 (USE AT YOUR OWN RISK)" Then
                EditWriter.Position = 15140
                EditWriter.WriteHex("04")
            Else
                EditWriter.Position = 15140
                EditWriter.WriteHex("01")
            End If

            'Main Color
            If ComboBox7.Text = "Normal" Then
                ' Colour byte at 15228 (0x3B7C), codes 00 to 10. Any unlisted text writes 00, the
                ' same as "Normal".
                EditWriter.Position = 15228
                EditWriter.WriteHex("00")
            ElseIf ComboBox7.Text = "Yellow" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("01")
            ElseIf ComboBox7.Text = "White" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("02")
            ElseIf ComboBox7.Text = "Brown" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("03")
            ElseIf ComboBox7.Text = "Sky Blue" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("04")
            ElseIf ComboBox7.Text = "Pink" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("05")
            ElseIf ComboBox7.Text = "Blue" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("06")
            ElseIf ComboBox7.Text = "Grey" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("07")
            ElseIf ComboBox7.Text = "Green" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("08")
            ElseIf ComboBox7.Text = "Red" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("09")
            ElseIf ComboBox7.Text = "Lime Green" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0A")
            ElseIf ComboBox7.Text = "Purple" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0B")
            ElseIf ComboBox7.Text = "Orange" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0C")
            ElseIf ComboBox7.Text = "Black" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0D")
            ElseIf ComboBox7.Text = "Baby Blue" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0E")
            ElseIf ComboBox7.Text = "Dark Blue" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("0F")
            ElseIf ComboBox7.Text = "Dark Grey" Then
                EditWriter.Position = 15228
                EditWriter.WriteHex("10")
            Else
                EditWriter.Position = 15228
                EditWriter.WriteHex("00")
            End If

            'Texture Variation
            If ComboBox8.Text = "Egg Chao" Then
                ' Body type byte at 15233 (0x3B81). Only the two named models get their own codes.
                ' Anything else, "Chao" included, writes 00.
                EditWriter.Position = 15233
                EditWriter.WriteHex("01")
            ElseIf ComboBox8.Text = "Omochao" Then
                EditWriter.Position = 15233
                EditWriter.WriteHex("02")
            Else
                EditWriter.Position = 15233
                EditWriter.WriteHex("00")
            End If

            'Power Type
            If ComboBox9.Text = "Flame" Then
                ' Byte at 15223 (0x3B77). "Normal Ball" and any other text take the Else branch
                ' and write 00.
                EditWriter.Position = 15223
                EditWriter.WriteHex("01")
            ElseIf ComboBox9.Text = "No Ball" Then
                EditWriter.Position = 15223
                EditWriter.WriteHex("02")
            Else
                EditWriter.Position = 15223
                EditWriter.WriteHex("00")
            End If

            'Egg Shells
            If ComboBox10.Text = "Normal" Then
                ' Texture byte at 15230 (0x3B7E). No name maps to 0D or 0E, so those codes can
                ' never be written from here. A file that holds one shows "Normal" on read and
                ' gets 00 when saved.
                EditWriter.Position = 15230
                EditWriter.WriteHex("00")
            ElseIf ComboBox10.Text = "Gold" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("01")
            ElseIf ComboBox10.Text = "Silver" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("02")
            ElseIf ComboBox10.Text = "Ruby" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("03")
            ElseIf ComboBox10.Text = "Sapphire" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("04")
            ElseIf ComboBox10.Text = "Emerald" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("05")
            ElseIf ComboBox10.Text = "Amethyst" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("06")
            ElseIf ComboBox10.Text = "Aquamarine" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("07")
            ElseIf ComboBox10.Text = "Garnet" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("08")
            ElseIf ComboBox10.Text = "Onyx" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("09")
            ElseIf ComboBox10.Text = "Peridot" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("0A")
            ElseIf ComboBox10.Text = "Topaz" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("0B")
            ElseIf ComboBox10.Text = "Pearl" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("0C")
            ElseIf ComboBox10.Text = "Glass" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("0F")
            ElseIf ComboBox10.Text = "Moon" Then
                EditWriter.Position = 15230
                EditWriter.WriteHex("10")
            Else
                EditWriter.Position = 15230
                EditWriter.WriteHex("00")
            End If

            'Eyes
            If ComboBox11.Text = "Closed Tight" Then
                ' Eye byte at 15221 (0x3B75). "Normal" has no branch of its own and writes 00
                ' through the Else branch. No name maps to 08, so that code is never written.
                EditWriter.Position = 15221
                EditWriter.WriteHex("01")
            ElseIf ComboBox11.Text = "Closed" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("02")
            ElseIf ComboBox11.Text = "Closed (sleepy)" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("03")
            ElseIf ComboBox11.Text = "Happy" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("04")
            ElseIf ComboBox11.Text = "Wide Open" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("05")
            ElseIf ComboBox11.Text = "Radial" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("06")
            ElseIf ComboBox11.Text = "Sleeping" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("07")
            ElseIf ComboBox11.Text = "Half Closed" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("09")
            ElseIf ComboBox11.Text = "Mad" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("0A")
            ElseIf ComboBox11.Text = "Chaos Eyes" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("0B")
            ElseIf ComboBox11.Text = "Angel Eyes" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("0C")
            ElseIf ComboBox11.Text = "Devil Eyes" Then
                EditWriter.Position = 15221
                EditWriter.WriteHex("0D")
            Else
                EditWriter.Position = 15221
                EditWriter.WriteHex("00")
            End If

            'Mouth
            If ComboBox12.Text = "Grin" Then
                ' Mouth byte at 15222 (0x3B76), the neighbour of the eye byte. "No Mouth" and any
                ' unlisted text write 00. Codes 07, 0A and 0C have no name here and are never
                ' written.
                EditWriter.Position = 15222
                EditWriter.WriteHex("01")
            ElseIf ComboBox12.Text = "Yawn" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("02")
            ElseIf ComboBox12.Text = "Smile" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("03")
            ElseIf ComboBox12.Text = "Frown" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("04")
            ElseIf ComboBox12.Text = "Open Smile" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("05")
            ElseIf ComboBox12.Text = "Crying" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("06")
            ElseIf ComboBox12.Text = "Squigly" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("08")
            ElseIf ComboBox12.Text = "Mean Frown" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("09")
            ElseIf ComboBox12.Text = "Wide Open" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("0B")
            ElseIf ComboBox12.Text = "MUSTACHE!!" Then
                EditWriter.Position = 15222
                EditWriter.WriteHex("0D")
            Else
                EditWriter.Position = 15222
                EditWriter.WriteHex("00")
            End If

            'Free Rings
            If ComboBox14.Text = "None" Then
                ' Byte at 15227 (0x3B7B). This chain has no Else branch, so text that matches none
                ' of the names leaves the byte exactly as it was in the file.
                EditWriter.Position = 15227
                EditWriter.WriteHex("00")
            ElseIf ComboBox14.Text = "Aquamarine" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("01")
            ElseIf ComboBox14.Text = "Topaz" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("02")
            ElseIf ComboBox14.Text = "Peridot" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("03")
            ElseIf ComboBox14.Text = "Garnet" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("04")
            ElseIf ComboBox14.Text = "Onyx" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("05")
            ElseIf ComboBox14.Text = "Diamond" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("06")
            ElseIf ComboBox14.Text = "Beginner Race" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("07")
            ElseIf ComboBox14.Text = "Challenge Race" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("08")
            ElseIf ComboBox14.Text = "Hero Race" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("09")
            ElseIf ComboBox14.Text = "Dark Race" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0A")
            ElseIf ComboBox14.Text = "Pearl" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0B")
            ElseIf ComboBox14.Text = "Amethyst" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0C")
            ElseIf ComboBox14.Text = "Emerald" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0D")
            ElseIf ComboBox14.Text = "Ruby" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0E")
            ElseIf ComboBox14.Text = "Sapphire" Then
                EditWriter.Position = 15227
                EditWriter.WriteHex("0F")
            End If

            'Mental State
            If ComboBox15.Text = "None" Then
                ' Each option writes all five bytes at 15342, 15344, 15345, 15348 and 15353. At
                ' most one of them is non-zero, so picking an option also clears whatever the
                ' others had set. The chain has no Else branch, so text outside these six names
                ' leaves all five bytes untouched.
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")           'Curiosity
                EditWriter.Position = 15344
                EditWriter.WriteHex("00")           'Fear
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")           'Attachment
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")           'Hunger
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")           'Decent
            ElseIf ComboBox15.Text = "Curious" Then
                EditWriter.Position = 15342
                EditWriter.WriteHex("64")
                EditWriter.Position = 15344
                EditWriter.WriteHex("00")
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")
            ElseIf ComboBox15.Text = "Cry Baby" Then
                ' "Cry Baby" and "Energetic" both set the byte at 15344 but write different
                ' values, 9C and 64. The two options are told apart only by that value.
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")
                EditWriter.Position = 15344
                EditWriter.WriteHex("9C")
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")
            ElseIf ComboBox15.Text = "Energetic" Then
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")
                EditWriter.Position = 15344
                EditWriter.WriteHex("64")
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")
            ElseIf ComboBox15.Text = "Naive" Then
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")
                EditWriter.Position = 15344
                EditWriter.WriteHex("00")
                EditWriter.Position = 15345
                EditWriter.WriteHex("9C")
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")
            ElseIf ComboBox15.Text = "Big Eater" Then
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")
                EditWriter.Position = 15344
                EditWriter.WriteHex("00")
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")
                EditWriter.Position = 15348
                EditWriter.WriteHex("64")
                EditWriter.Position = 15353
                EditWriter.WriteHex("00")
            ElseIf ComboBox15.Text = "Carefree" Then
                EditWriter.Position = 15342
                EditWriter.WriteHex("00")
                EditWriter.Position = 15344
                EditWriter.WriteHex("00")
                EditWriter.Position = 15345
                EditWriter.WriteHex("00")
                EditWriter.Position = 15348
                EditWriter.WriteHex("00")
                EditWriter.Position = 15353
                EditWriter.WriteHex("64")
            End If

            'Fertility
            If CheckBox1.Checked = True Then
                ' Byte at 15229 (0x3B7D). The sense is inverted: a ticked box writes 00 and an
                ' unticked box writes 01.
                EditWriter.Position = 15229
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15229
                EditWriter.WriteHex("01")
            End If

            'Sex
            If CheckBox2.Checked = True Then
                ' Byte at 15231 (0x3B7F). A ticked box writes 01 and an unticked box writes 00.
                EditWriter.Position = 15231
                EditWriter.WriteHex("01")
            Else
                EditWriter.Position = 15231
                EditWriter.WriteHex("00")
            End If

            'Outcast
            If CheckBox3.Checked = True Then
                ' Byte at 15226 (0x3B7A). As with CheckBox1, a ticked box writes 00 and an
                ' unticked box writes 01.
                EditWriter.Position = 15226
                EditWriter.WriteHex("00")
            Else
                EditWriter.Position = 15226
                EditWriter.WriteHex("01")
            End If

            'Clone
            If CheckBox4.Checked = True Then
                ' Runs only when the box is ticked. Unticking it writes nothing, so bytes set by
                ' an earlier save stay in the file. The first byte, 15142 (0x3B26), is the one
                ' that ReadChao1 reads for this box. The rest are fixed values spread across 15150
                ' to 15381.
                EditWriter.Position = 15142
                EditWriter.WriteHex("FF")
                EditWriter.Position = 15150
                EditWriter.WriteHex("27")
                EditWriter.Position = 15151
                EditWriter.WriteHex("10")
                EditWriter.Position = 15152
                EditWriter.WriteHex("27")
                EditWriter.Position = 15153
                EditWriter.WriteHex("10")
                ' These bytes lie between 15312 and 15329. Each gets a fixed value, and 15313,
                ' 15316 and 15318 are skipped.
                EditWriter.Position = 15312
                EditWriter.WriteHex("C8")
                EditWriter.Position = 15314
                EditWriter.WriteHex("00")
                EditWriter.Position = 15315
                EditWriter.WriteHex("00")
                EditWriter.Position = 15317
                EditWriter.WriteHex("00")
                EditWriter.Position = 15320
                ' Each "0000" string is written at a position two above the one before (15320,
                ' 15322, 15324), and the next write starts at 15328. Each string therefore fills
                ' the two bytes up to the next position.
                EditWriter.WriteHex("0000")
                EditWriter.Position = 15322
                EditWriter.WriteHex("0000")
                EditWriter.Position = 15324
                EditWriter.WriteHex("0000")
                EditWriter.Position = 15328
                EditWriter.WriteHex("27")
                EditWriter.Position = 15329
                EditWriter.WriteHex("10")
                EditWriter.Position = 15340
                EditWriter.WriteHex("0000")
                EditWriter.Position = 15358
                ' The same value, 64, goes into two runs of six adjoining bytes: 15358 to 15363
                ' and 15376 to 15381.
                EditWriter.WriteHex("64")
                EditWriter.Position = 15359
                EditWriter.WriteHex("64")
                EditWriter.Position = 15360
                EditWriter.WriteHex("64")
                EditWriter.Position = 15361
                EditWriter.WriteHex("64")
                EditWriter.Position = 15362
                EditWriter.WriteHex("64")
                EditWriter.Position = 15363
                EditWriter.WriteHex("64")
                EditWriter.Position = 15376
                EditWriter.WriteHex("64")
                EditWriter.Position = 15377
                EditWriter.WriteHex("64")
                EditWriter.Position = 15378
                EditWriter.WriteHex("64")
                EditWriter.Position = 15379
                EditWriter.WriteHex("64")
                EditWriter.Position = 15380
                EditWriter.WriteHex("64")
                EditWriter.Position = 15381
                EditWriter.WriteHex("64")
            End If

            'Maybe Clone
            If CheckBox5.Checked = True Then
                ' Writes the pair 27, 10 at 15326 and 15327, just below the 15328 and 15329 that
                ' the clone block fills with the same pair. With both boxes ticked, 15326 to 15329
                ' end up holding the pair twice. With this box unticked, nothing is written.
                EditWriter.Position = 15326
                EditWriter.WriteHex("27")
                EditWriter.Position = 15327
                EditWriter.WriteHex("10")
            End If

            'Random Appearenc
            If CheckBox6.Checked = True Then
                'Eye Colors
                EditWriter.Position = 15292
                ' Only a ticked box changes anything: three bytes at 15292 to 15294 and six at
                ' 15364 to 15369, all with fixed values. Unticking the box does not restore the
                ' earlier bytes.
                EditWriter.WriteHex("FF")
                EditWriter.Position = 15293
                EditWriter.WriteHex("FF")
                EditWriter.Position = 15294
                EditWriter.WriteHex("1F")
                'Particle Colors
                EditWriter.Position = 15364
                EditWriter.WriteHex("1F")
                EditWriter.Position = 15365
                EditWriter.WriteHex("1F")
                EditWriter.Position = 15366
                EditWriter.WriteHex("1F")
                EditWriter.Position = 15367
                EditWriter.WriteHex("FF")
                EditWriter.Position = 15368
                EditWriter.WriteHex("B7")
                EditWriter.Position = 15369
                EditWriter.WriteHex("0F")
            End If

            'Crystal Stats
            EditWriter.Position = 15184
            ' Each WriteSingle stores a 4-byte float converted from the control's Decimal value.
            ' 15180, 15184 and 15188 are adjoining 4-byte slots, and 15204 stands apart. The calls
            ' are not in ascending order, but each one sets Position first, so the order does not
            ' matter.
            EditWriter.WriteSingle(NumericUpDown24.Value)   'Turn
            EditWriter.Position = 15180
            EditWriter.WriteSingle(NumericUpDown25.Value)   'Speed
            EditWriter.Position = 15188
            EditWriter.WriteSingle(NumericUpDown26.Value)   'Tail Length
            EditWriter.Position = 15204
            EditWriter.WriteSingle(NumericUpDown27.Value)   'Happy Items

            'Side 1
            If ComboBox16.Text = "Penguin (SA2)" Then
                ' Bytes 15296 to 15303 hold one code per slot, in order, and text that no branch
                ' names writes FF in most of them. The list of allowed names differs from slot to
                ' slot, while a given animal keeps the same code in every slot. For example,
                ' Dragon is always 12.
                EditWriter.Position = 15296
                EditWriter.WriteHex("00")
            ElseIf ComboBox16.Text = "Seal (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("01")
            ElseIf ComboBox16.Text = "Otter (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("02")
            ElseIf ComboBox16.Text = "Rabbit (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("03")
            ElseIf ComboBox16.Text = "Cheetah (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("04")
            ElseIf ComboBox16.Text = "Warthog (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("05")
            ElseIf ComboBox16.Text = "Bear (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("06")
            ElseIf ComboBox16.Text = "Tiger (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("07")
            ElseIf ComboBox16.Text = "Gorilla (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("08")
            ElseIf ComboBox16.Text = "Skunk (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("0C")
            ElseIf ComboBox16.Text = "Sheep (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("0D")
            ElseIf ComboBox16.Text = "Raccoon (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("0E")
            ElseIf ComboBox16.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("12")
            ElseIf ComboBox16.Text = "Unicorn (SA2)" Then
                EditWriter.Position = 15296
                EditWriter.WriteHex("13")
            Else
                EditWriter.Position = 15296
                EditWriter.WriteHex("FF")
            End If

            'Side 2
            If ComboBox17.Text = "Otter (SA2)" Then
                ' Slot byte at 15297. This list has no Penguin or Seal, so either name writes FF
                ' here.
                EditWriter.Position = 15297
                EditWriter.WriteHex("02")
            ElseIf ComboBox17.Text = "Rabbit (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("03")
            ElseIf ComboBox17.Text = "Cheetah (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("04")
            ElseIf ComboBox17.Text = "Warthog (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("05")
            ElseIf ComboBox17.Text = "Bear (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("06")
            ElseIf ComboBox17.Text = "Tiger (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("07")
            ElseIf ComboBox17.Text = "Gorilla (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("08")
            ElseIf ComboBox17.Text = "Condor (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("0B")
            ElseIf ComboBox17.Text = "Sheep (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("0D")
            ElseIf ComboBox17.Text = "Raccoon (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("0E")
            ElseIf ComboBox17.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("12")
            ElseIf ComboBox17.Text = "Unicorn (SA2)" Then
                EditWriter.Position = 15297
                EditWriter.WriteHex("13")
            Else
                EditWriter.Position = 15297
                EditWriter.WriteHex("FF")
            End If

            'Drive 1
            If ComboBox18.Text = "Penguin (SA2)" Then
                ' Slot byte at 15298. This list offers eight names, from 00 up to 14 for Phoenix.
                EditWriter.Position = 15298
                EditWriter.WriteHex("00")
            ElseIf ComboBox18.Text = "Rabbit (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("03")
            ElseIf ComboBox18.Text = "Gorilla (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("08")
            ElseIf ComboBox18.Text = "Peacock (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("09")
            ElseIf ComboBox18.Text = "Parrot (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("0A")
            ElseIf ComboBox18.Text = "Skunk (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("0C")
            ElseIf ComboBox18.Text = "Unicorn (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("13")
            ElseIf ComboBox18.Text = "Phoenix (SA2)" Then
                EditWriter.Position = 15298
                EditWriter.WriteHex("14")
            Else
                EditWriter.Position = 15298
                EditWriter.WriteHex("FF")
            End If

            'Drive 2
            If ComboBox19.Text = "Sheep (SA2)" Then
                ' Slot byte at 15299. Only two names are accepted here, and anything else writes
                ' FF.
                EditWriter.Position = 15299
                EditWriter.WriteHex("0D")
            ElseIf ComboBox19.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15299
                EditWriter.WriteHex("12")
            Else
                EditWriter.Position = 15299
                EditWriter.WriteHex("FF")
            End If

            'Run
            If ComboBox20.Text = "Penguin (SA2)" Then
                ' Slot byte at 15300. This is the longest list of the eight slots.
                EditWriter.Position = 15300
                EditWriter.WriteHex("00")
            ElseIf ComboBox20.Text = "Otter (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("02")
            ElseIf ComboBox20.Text = "Rabbit (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("03")
            ElseIf ComboBox20.Text = "Cheetah (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("04")
            ElseIf ComboBox20.Text = "Warthog (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("05")
            ElseIf ComboBox20.Text = "Bear (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("06")
            ElseIf ComboBox20.Text = "Tiger (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("07")
            ElseIf ComboBox20.Text = "Gorilla (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("08")
            ElseIf ComboBox20.Text = "Peacock (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("09")
            ElseIf ComboBox20.Text = "Parrot (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("0A")
            ElseIf ComboBox20.Text = "Condor (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("0B")
            ElseIf ComboBox20.Text = "Skunk (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("0C")
            ElseIf ComboBox20.Text = "Sheep (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("0D")
            ElseIf ComboBox20.Text = "Raccoon (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("0E")
            ElseIf ComboBox20.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("12")
            ElseIf ComboBox20.Text = "Unicorn (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("13")
            ElseIf ComboBox20.Text = "Phoenix (SA2)" Then
                EditWriter.Position = 15300
                EditWriter.WriteHex("14")
            Else
                EditWriter.Position = 15300
                EditWriter.WriteHex("FF")
            End If

            'Power
            If ComboBox21.Text = "Seal (SA2)" Then
                ' Slot byte at 15301. Each listed name writes its usual code here.
                EditWriter.Position = 15301
                EditWriter.WriteHex("01")
            ElseIf ComboBox21.Text = "Otter (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("02")
            ElseIf ComboBox21.Text = "Rabbit (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("03")
            ElseIf ComboBox21.Text = "Cheetah (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("04")
            ElseIf ComboBox21.Text = "Warthog (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("05")
            ElseIf ComboBox21.Text = "Tiger (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("07")
            ElseIf ComboBox21.Text = "Peacock (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("09")
            ElseIf ComboBox21.Text = "Parrot (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("0A")
            ElseIf ComboBox21.Text = "Condor (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("0B")
            ElseIf ComboBox21.Text = "Skunk (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("0C")
            ElseIf ComboBox21.Text = "Sheep (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("0D")
            ElseIf ComboBox21.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("12")
            ElseIf ComboBox21.Text = "Unicorn (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("13")
            ElseIf ComboBox21.Text = "Phoenix (SA2)" Then
                EditWriter.Position = 15301
                EditWriter.WriteHex("14")
            ElseIf EditWriter.Position = 15301 Then
                EditWriter.WriteHex("FF")
            End If

            'Extra Drive 1
            If ComboBox22.Text = "Peacock (SA2)" Then
                ' Slot byte at 15302. Five names are accepted, all with codes of 09 or above.
                EditWriter.Position = 15302
                EditWriter.WriteHex("09")
            ElseIf ComboBox22.Text = "Parrot (SA2)" Then
                EditWriter.Position = 15302
                EditWriter.WriteHex("0A")
            ElseIf ComboBox22.Text = "Condor (SA2)" Then
                EditWriter.Position = 15302
                EditWriter.WriteHex("0B")
            ElseIf ComboBox22.Text = "Dragon (SA2)" Then
                EditWriter.Position = 15302
                EditWriter.WriteHex("12")
            ElseIf ComboBox22.Text = "Phoenix (SA2)" Then
                EditWriter.Position = 15302
                EditWriter.WriteHex("14")
            ElseIf EditWriter.Position = 15302 Then
                EditWriter.WriteHex("FF")
            End If

            'Extra Drive 2
            If ComboBox23.Text = "Otter (SA2)" Then
                ' Slot byte at 15303, the last slot. Only Otter (02) and Warthog (05) are
                ' accepted, and anything else writes FF.
                EditWriter.Position = 15303
                EditWriter.WriteHex("02")
            ElseIf ComboBox23.Text = "Warthog (SA2)" Then
                EditWriter.Position = 15303
                EditWriter.WriteHex("05")
            Else
                EditWriter.Position = 15303
                EditWriter.WriteHex("FF")
            End If


            'Sonic Adventure 1
        ElseIf TextBox1.Text = "Sonic Adventure 1" Then

            'Rarity
            If ComboBox1.Text = "S" Then
                ' This release writes only the first grade, and only when it is "S": it puts 05 at
                ' 2112 (0x840), the offset that ReadChao1 reads for this release. Any other text
                ' leaves the byte unchanged.
                EditWriter.Position = 2112
                EditWriter.WriteHex("05")
            End If

        End If
        ' Reached after either release branch, or after neither one when TextBox1 holds some other
        ' text.
        EditWriter.Close(True, False)
    End Sub

    ''' <summary>
    ''' Sets two bytes in the file directly, without going through the controls. ComboBox12 and
    ''' ComboBox8 are not updated, so a later WriteChao1 writes their current values over both
    ''' bytes.
    ''' </summary>
    Private Sub MYWRATH()
        ' Opened the same way as in WriteChao1, so the file must already exist and every byte not
        ' written here keeps its value.
        Dim EditWriter As New PackageIO.Writer(Filepath, PackageIO.Endian.Little, 0, System.IO.FileMode.Open, System.IO.FileAccess.Write, System.IO.FileShare.ReadWrite)

        'The treat: a mustache and the Omochao model
        If TextBox1.Text = "Sonic Adventure 2" Then
            ' 0D at 15222 is the mouth code that WriteChao1 uses for "MUSTACHE!!". The 02 written
            ' next at 15233 is the code that WriteChao1 uses for "Omochao". Nothing is written
            ' unless TextBox1 holds the exact release name.
            EditWriter.Position = 15222
            EditWriter.WriteHex("0D")
            EditWriter.Position = 15233
            EditWriter.WriteHex("02")
        End If
        ' Runs whether or not the release check passed, so the file is always opened and then
        ' closed.
        EditWriter.Close(True, False)
    End Sub
End Class
