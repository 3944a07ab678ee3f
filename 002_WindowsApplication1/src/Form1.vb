Imports PackageIO
Imports System.IO
Public Class Form1
    Public saveData As Byte()
    ''' <summary>
    ''' Eight bytes, copied from 0xFAA4 to 0xFAAB of saveData for display.
    ''' </summary>
    Public hash(7) As Byte
    Dim filepath As String
    'Called when the "Open" button is pressed, opens file and reads it.
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ofile As New OpenFileDialog()
        ofile.Title = "Open your Sonic Adventure 2 Chao file."
        ofile.FileName = "savedata.bin"
        If ofile.ShowDialog() = DialogResult.OK Then
            filepath = ofile.FileName
            Readfile()
        End If
    End Sub
    'Reads file.
    Sub Readfile()
        Dim fileReader As New Reader(filepath, Endian.Little, 0L, FileAccess.Read, FileShare.ReadWrite)
        ' Only the first 0x10000 bytes are kept, and the writes cover that same range.
        saveData = fileReader.ReadBytes(&H10000)
        fileReader.Close()
        UpdateText()
    End Sub
    'Called when the "Fix" button is pressed, calculates hash and writes result to saveData.
    Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Does nothing before Open, since filepath and saveData are set only by Readfile.
        If filepath Is Nothing Then Exit Sub
        Dim fileWriter As New Writer(filepath, Endian.Little, 0L, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        WriteChaoSaveChecksum(saveData)
        fileWriter.WriteBytes(saveData, &H10000, Endian.Little)
        fileWriter.Close()
        MsgBox("Hash fixed!")
    End Sub
    'Reset hash, set it to something, then calculate it again and update the original.
    Sub WriteChaoSaveChecksum(ByVal saveData As Byte())
        Dim rnd As New Random()
        ' Must come before the calculation, because the summed range includes 0xFAA4 to 0xFAAB and
        ' a stale hash would change the result. ZeroHash works on the field saveData, so the
        ' argument must be that same array.
        ZeroHash()
        ' NextDouble is below 1, so the product stays under 0.008 and Fix always gives 0; these
        ' bytes end up zero.
        saveData(&HFAA5) = CByte(Fix(rnd.NextDouble() * 3.0517578125E-05 * 255.999893188477))
        saveData(&HFAA8) = CByte(Fix(rnd.NextDouble() * 3.0517578125E-05 * 255.999893188477))
        saveData(&HFAAA) = CByte(Fix(rnd.NextDouble() * 3.0517578125E-05 * 255.999893188477))
        Dim checksum = CalcChaoSaveChecksum(saveData)
        ' The result is split over the slot, e.g. &H11223344 gives 0xFAA9=44, 0xFAA4=33,
        ' 0xFAAB=22, 0xFAA6=11.
        saveData(&HFAA9) = CByte(checksum And &HFF&)
        saveData(&HFAA4) = CByte((checksum >> 8) And &HFF)
        saveData(&HFAAB) = CByte((checksum >> &H10) And &HFF)
        saveData(&HFAA6) = CByte((checksum >> &H18) And &HFF)
        ' Set after the calculation, so the checksum was computed with this byte at zero.
        saveData(&HFAA7) = CByte(Fix(rnd.NextDouble() * 3.0517578125E-05 * 255.999893188477))
        UpdateText()
    End Sub
    'Reset old hash to (0)
    Private Sub ZeroHash()
        saveData(&HFAA4) = 0
        saveData(&HFAA5) = 0
        saveData(&HFAA6) = 0
        saveData(&HFAA7) = 0
        saveData(&HFAA8) = 0
        saveData(&HFAA9) = 0
        saveData(&HFAAA) = 0
        saveData(&HFAAB) = 0
        ' The file on disk gets the zeroed hash here, before the new one is computed.
        Dim fileWriter As New Writer(filepath, Endian.Little, 0L, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
        fileWriter.WriteBytes(saveData, &H10000, Endian.Little)
        fileWriter.Close()
    End Sub
    'Calculate hash... somehow.
    Private Shared Function CalcChaoSaveChecksum(ByVal saveData As Byte()) As UInteger
        ' Covers 0x3040 through 0xFAAB (0x3040 + 51820 = 0xFAAC), which includes the eight hash
        ' bytes, so saveData needs at least 0xFAAC bytes and the hash slot must be set before this
        ' runs.
        Dim offset As Integer = &H3040
        Dim remaining As UInteger = 51820
        Dim checksum As UInteger = &H6368616F
        Do
            ' Table-driven update, one byte per step; checksum is UInteger, so the shift right brings
            ' in zeros.
            checksum = ChecksumTable(saveData(offset) Xor CByte(checksum And 255)) Xor (checksum >> 8)
            offset += 1
            remaining -= 1
        Loop While remaining <> 0
        ' Changing the seed or this final XOR changes every result.
        Return checksum Xor &H686F6765
    End Function
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub
    Private Sub UpdateText()
        Array.Copy(saveData, &HFAA4, hash, 0, hash.Length)
        Dim sb As System.Text.StringBuilder
        If IsNothing(saveData) Then
            TextBox1.Text = "Empty"
        Else
            sb = New System.Text.StringBuilder(hash.Length * 2)
            For Each b As Byte In hash
                ' Hex drops leading zeros; the padding keeps two digits per byte, e.g. 0x0A gives
                ' "0A", 16 characters in all.
                sb.Append(Hex(b).PadLeft(2, "0"c))
            Next
            TextBox1.Text = sb.ToString()
        End If
    End Sub
    Private Shared ChecksumTable() As UInteger = {0, 3372691606, 2450415916, 2768851386, 4285383705, 3396007055, 2439226677, 2791609763, 4275800114, 3487348900, 2497046814, 2748504456, 4189473835, 3434183869, 2545429767, 2696879505, _
        4256632932, 3299877106, 2679730504, 2831040990, 4074427517, 3353208043, 2631185745, 2882766279, 4083980374, 3261835456, 2573400442, 2925906412, 4093729871, 3238423769, 2584690019, 2902986229, _
        4218298568, 3530100830, 2304786916, 3194450290, 3825460433, 3506754631, 2316142077, 3171595627, 3853887738, 3568474220, 2411448790, 3099392320, 3805834467, 3621739637, 2362838479, 3151052121, _
        3872993452, 3755868218, 2228703616, 3016778006, 3920950453, 3702768675, 2277152153, 2965218575, 3892492446, 3641018376, 2181880242, 3037456676, 4017060999, 3664268305, 2170625451, 3060149565, _
        4141629840, 4292571398, 2765234364, 2480214058, 3383854473, 4239832351, 2814370981, 2428032051, 3355953570, 4177590580, 2718541966, 2500761624, 3479834043, 4201463085, 2707713175, 2523094017, _
        3412808180, 4067189090, 2841981144, 2657222734, 3288765933, 4043416955, 2852713665, 2635056215, 3316701638, 4105693520, 2948511978, 2562295932, 3269271007, 4158270793, 2899541235, 2614381669, _
        3451019608, 3837088206, 3216769140, 2293969122, 3537872193, 3889731031, 3167863917, 2346120443, 3546933610, 3798915580, 3110570054, 2388703440, 3557043571, 3775077861, 3121237087, 2366471369, _
        3490017596, 3909239210, 2987069456, 2232164486, 3748181285, 3933177267, 2976306185, 2254562463, 3739154702, 4024027544, 3033569314, 2211948724, 3652402455, 3971222913, 3082640443, 2159701165, _
        3988292384, 2764026806, 4290175500, 3367096986, 2463450937, 2815588271, 4242220565, 3420198531, 2472741650, 2724477828, 4184697406, 3463076520, 2483998475, 2701787037, 4194348583, 3439828657, _
        2416939844, 2835915730, 4060213864, 3305554686, 2674022237, 2858772427, 4050400881, 3328902887, 2664700790, 2949852128, 4107958874, 3286059724, 2579095407, 2898194425, 4156014147, 3232796373, _
        2530649064, 3218183038, 3839410884, 3554669138, 2310760433, 3166459751, 3887400669, 3501340235, 2282564570, 3104447308, 3791866614, 3573840480, 2405494723, 3127369557, 3782119151, 3597254265, _
        2338435980, 2993062682, 3916419744, 3731415606, 2215409557, 2970306307, 3926005433, 3708102191, 2243574718, 3032288040, 4021574290, 3635636740, 2195193767, 3083915057, 3973684875, 3688803869, _
        2607071920, 2456023590, 3379209116, 4268593930, 2752054953, 2433627711, 3389482885, 4244657939, 2780777090, 2495117844, 3484494766, 4172684088, 2731708059, 2547367437, 3437031351, 4225490721, _
        2798899924, 2681528898, 3302863864, 4091183982, 2847807181, 2629379675, 3350231009, 4038543223, 2819119846, 2567924336, 3255188426, 4110486364, 2942672639, 2590158441, 3245080531, 4134326085, _
        2685067896, 2299384558, 3523511124, 3842225090, 3211208289, 2321553143, 3513337677, 3865999323, 3201395274, 2413189852, 3571387238, 3822599152, 3116150355, 2361106117, 3618819967, 3770023913, _
        3183342108, 2226832010, 3753087792, 3904152486, 2999989765, 2279016083, 3705558825, 3956893631, 3009837614, 2187414200, 3647478530, 4000263060, 3020668471, 2165083809, 3657817883, 3976392589}
End Class
