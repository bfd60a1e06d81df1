' Module1's fields and Form1's default instance are shared, so all tests stand in this one class,
' which xunit runs one test at a time.
Public Class Module1Tests

    ''' <summary>
    ''' The default instance is the form the naming routines fill, so its text boxes hold their
    ''' results.
    ''' </summary>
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
    Public Sub MemorytypedetailNamesTheLowestFlagSet()
        ramtypedetail = 512
        memorytypedetail()
        Assert.Equal("EDO", form.TextBox5.Text)
        ' 640 sets flags 512 and 128; the lowest, 128, names SDRAM.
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
        ' Here only the SMBIOS code is set.
        ramtype = 0
        ramtype2 = 26
        memorytype()
        Assert.Equal("DDR4", form.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub LoadShowsTheLastModuleThatWmiReports()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        ' The last row decides the boxes: MemoryType 24, TypeDetail 512 and FormFactor 8; its
        ' empty SMBIOSMemoryType reads as Nothing.
        IO.File.WriteAllLines(IO.Path.Combine(folder, "Win32_PhysicalMemory.csv"),
            {"FormFactor,MemoryType,SMBIOSMemoryType,TypeDetail", "12,0,26,128", "8,24,,512"})
        ' The searcher looks for the CSV in the current folder.
        Environment.CurrentDirectory = folder
        ' Showing the form raises Load.
        form.Show()
        Assert.Equal({"DDR3", "EDO", "DIMM"}, {form.TextBox4.Text, form.TextBox5.Text, form.TextBox7.Text})
        form.Close()
    End Sub

End Class
