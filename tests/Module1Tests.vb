' Module1's fields and Form1's default instance are shared, so all tests stand in this one class,
' which xunit runs one test at a time.
Public Class Module1Tests

    Private ReadOnly form As Form1 = Global.uRAM.My.Forms.Form1

    <Fact>
    Public Sub FormfactorNamesTheCodeInTextBox7()
        factor = 12
        formfactor()
        Assert.Equal("SODIMM", form.TextBox7.Text)
        factor = 0
        formfactor()
        Assert.Equal("Unknown", form.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub MemorytypedetailNamesOneBitAndLeavesTwoBitsAlone()
        ramtypedetail = 128
        memorytypedetail()
        Assert.Equal("SDRAM", form.TextBox5.Text)
        ramtypedetail = 640
        memorytypedetail()
        Assert.Equal("SDRAM", form.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub MemorytypeNamesTheTypeFromEitherCode()
        ramtype = 24
        ramtype2 = 0
        memorytype()
        Assert.Equal("DDR3", form.TextBox4.Text)
        ramtype = 0
        ramtype2 = 26
        memorytype()
        Assert.Equal("DDR4", form.TextBox4.Text)
    End Sub

End Class
