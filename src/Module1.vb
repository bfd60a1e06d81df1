''' <summary>
''' Turns integer codes held in the module's public fields into display names and writes them into
''' text boxes on Form1. Callers set factor, ramtype, ramtype2 or ramtypedetail first and then call
''' the matching Sub, since each Sub takes no arguments and reads only those fields. memorytype
''' fills TextBox4 from ramtype and ramtype2, memorytypedetail fills TextBox5 from the ramtypedetail
''' bit mask, and formfactor fills TextBox7 from factor. No Sub clears its box first, so a code with
''' no matching branch leaves the earlier text in place.
''' </summary>
Module Module1

    ''' <summary>
    ''' Form-factor code read by formfactor; a value below 0 or above 23 matches no branch there.
    ''' </summary>
    Public factor As Integer


    ''' <summary>
    ''' Memory-type code that memorytype tests together with ramtype2, so the two fields act as one
    ''' pair of candidates.
    ''' </summary>
    Public ramtype As Integer
    ''' <summary>
    ''' An Integer field starts at 0, so if ramtype2 is never set, memorytype names the type
    ''' from ramtype alone.
    ''' </summary>
    Public ramtype2 As Integer
    ''' <summary>
    ''' Bit mask read by memorytypedetail; at 0, or with only bits above 4096 set, no branch matches
    ''' and TextBox5 keeps its old text.
    ''' </summary>
    Public ramtypedetail As Integer



    ''' <summary>
    ''' Writes the name for ramtypedetail into TextBox5. Each branch tests one bit flag, so when
    ''' several are set, such as 128 + 512 = 640, the lowest named one wins and the box shows "SDRAM".
    ''' </summary>
    Public Sub memorytypedetail()
        ' And here is bitwise on two Integers, and If treats any nonzero result as True, so 640
        ' And 1 gives 0 and falls through while 640 And 128 gives 128 and matches.
        If ramtypedetail And 1 Then

            Form1.TextBox5.Text = "Futured"

        ElseIf ramtypedetail And 2 Then

            Form1.TextBox5.Text = "Other"

        ElseIf ramtypedetail And 4 Then

            Form1.TextBox5.Text = "Unknown"

        ElseIf ramtypedetail And 8 Then

            Form1.TextBox5.Text = "Fast-paged"

        ElseIf ramtypedetail And 16 Then

            Form1.TextBox5.Text = "Static column"

        ElseIf ramtypedetail And 32 Then

            Form1.TextBox5.Text = "Pseudo-static"

        ElseIf ramtypedetail And 64 Then

            Form1.TextBox5.Text = "RAMBUS"

        ElseIf ramtypedetail And 128 Then

            Form1.TextBox5.Text = "SDRAM"

        ElseIf ramtypedetail And 256 Then

            Form1.TextBox5.Text = "CMOS"

        ElseIf ramtypedetail And 512 Then

            Form1.TextBox5.Text = "EDO"

        ElseIf ramtypedetail And 1024 Then

            Form1.TextBox5.Text = "WDRAM"

        ElseIf ramtypedetail And 2048 Then

            Form1.TextBox5.Text = "CDRAM"

        ElseIf ramtypedetail And 4096 Then

            Form1.TextBox5.Text = "Non-volatile"

        End If

    End Sub

    ''' <summary>
    ''' Code 23 has no branch, and codes 4 and 15 both show "CDRAM" while 3 and 17 both show
    ''' "SDRAM", so the box text alone cannot tell those codes apart. If both fields hold codes with
    ''' no branch and neither is 0, such as 23 and 30, TextBox4 is left unchanged.
    ''' </summary>
    Public Sub memorytype()
        ' Each branch tests both codes, so the lowest code found in either one wins. A code of 0
        ' is tested last, so with ramtype = 24 and ramtype2 = 0 the box shows "DDR3".
        If ramtype = 1 Or ramtype2 = 1 Then
            Form1.TextBox4.Text = "Other"
        ElseIf ramtype = 2 Or ramtype2 = 2 Then
            Form1.TextBox4.Text = "DRAM"
        ElseIf ramtype = 3 Or ramtype2 = 3 Then
            Form1.TextBox4.Text = "SDRAM"
        ElseIf ramtype = 4 Or ramtype2 = 4 Then
            Form1.TextBox4.Text = "CDRAM"
        ElseIf ramtype = 5 Or ramtype2 = 5 Then
            Form1.TextBox4.Text = "EDO"
        ElseIf ramtype = 6 Or ramtype2 = 6 Then
            Form1.TextBox4.Text = "EDRAM"
        ElseIf ramtype = 7 Or ramtype2 = 7 Then
            Form1.TextBox4.Text = "VRAM"
        ElseIf ramtype = 8 Or ramtype2 = 8 Then
            Form1.TextBox4.Text = "SRAM"
        ElseIf ramtype = 9 Or ramtype2 = 9 Then
            Form1.TextBox4.Text = "RAM"
        ElseIf ramtype = 10 Or ramtype2 = 10 Then
            Form1.TextBox4.Text = "ROM"
        ElseIf ramtype = 11 Or ramtype2 = 11 Then
            Form1.TextBox4.Text = "Flash"
        ElseIf ramtype = 12 Or ramtype2 = 12 Then
            Form1.TextBox4.Text = "EEPROM"
        ElseIf ramtype = 13 Or ramtype2 = 13 Then
            Form1.TextBox4.Text = "FEPROM"
        ElseIf ramtype = 14 Or ramtype2 = 14 Then
            Form1.TextBox4.Text = "EPROM"
        ElseIf ramtype = 15 Or ramtype2 = 15 Then
            Form1.TextBox4.Text = "CDRAM"
        ElseIf ramtype = 16 Or ramtype2 = 16 Then
            Form1.TextBox4.Text = "3DRAM"
        ElseIf ramtype = 17 Or ramtype2 = 17 Then
            Form1.TextBox4.Text = "SDRAM"
        ElseIf ramtype = 18 Or ramtype2 = 18 Then
            Form1.TextBox4.Text = "SGRAM"
        ElseIf ramtype = 19 Or ramtype2 = 19 Then
            Form1.TextBox4.Text = "RDRAM"
        ElseIf ramtype = 20 Or ramtype2 = 20 Then
            Form1.TextBox4.Text = "DDR"
        ElseIf ramtype = 21 Or ramtype2 = 21 Then
            Form1.TextBox4.Text = "DDR2"
        ElseIf ramtype = 22 Or ramtype2 = 22 Then
            Form1.TextBox4.Text = "DDR2 FB-DIMM"
        ElseIf ramtype = 24 Or ramtype2 = 24 Then
            Form1.TextBox4.Text = "DDR3"
        ElseIf ramtype = 25 Or ramtype2 = 25 Then
            Form1.TextBox4.Text = "FBD2"
        ElseIf ramtype = 26 Or ramtype2 = 26 Then
            Form1.TextBox4.Text = "DDR4"
        ElseIf ramtype = 0 Or ramtype2 = 0 Then
            Form1.TextBox4.Text = "Unknown"
        End If
    End Sub


    ''' <summary>
    ''' Compares a single field, so unlike memorytype the 0 case can come first without hiding any
    ''' other code; each value from 0 to 23 maps to exactly one name.
    ''' </summary>
    Public Sub formfactor()
        If factor = 0 Then
            Form1.TextBox7.Text = "Unknown"
        ElseIf factor = 1 Then
            Form1.TextBox7.Text = "Other"
        ElseIf factor = 2 Then
            Form1.TextBox7.Text = "SIP"
        ElseIf factor = 3 Then
            Form1.TextBox7.Text = "DIP"
        ElseIf factor = 4 Then
            Form1.TextBox7.Text = "ZIP"
        ElseIf factor = 5 Then
            Form1.TextBox7.Text = "SOJ"
        ElseIf factor = 6 Then
            Form1.TextBox7.Text = "Proprietary"
        ElseIf factor = 7 Then
            Form1.TextBox7.Text = "SIMM"
        ElseIf factor = 8 Then
            Form1.TextBox7.Text = "DIMM"
        ElseIf factor = 9 Then
            Form1.TextBox7.Text = "TSOP"
        ElseIf factor = 10 Then
            Form1.TextBox7.Text = "PGA"
        ElseIf factor = 11 Then
            Form1.TextBox7.Text = "RIMM"
        ElseIf factor = 12 Then
            Form1.TextBox7.Text = "SODIMM"
        ElseIf factor = 13 Then
            Form1.TextBox7.Text = "SRIMM"
        ElseIf factor = 14 Then
            Form1.TextBox7.Text = "SMD"
        ElseIf factor = 15 Then
            Form1.TextBox7.Text = "SSMP"
        ElseIf factor = 16 Then
            Form1.TextBox7.Text = "QFP"
        ElseIf factor = 17 Then
            Form1.TextBox7.Text = "TQFP"
        ElseIf factor = 18 Then
            Form1.TextBox7.Text = "SOIC"
        ElseIf factor = 19 Then
            Form1.TextBox7.Text = "LCC"
        ElseIf factor = 20 Then
            Form1.TextBox7.Text = "PLCC"
        ElseIf factor = 21 Then
            Form1.TextBox7.Text = "BGA"
        ElseIf factor = 22 Then
            Form1.TextBox7.Text = "FPBGA"
        ElseIf factor = 23 Then
            Form1.TextBox7.Text = "LGA"
        End If
    End Sub

End Module
