''' <summary>
''' On load, copies four codes of each WMI memory module into shared fields and runs the naming
''' routines; later modules overwrite earlier ones, so the last stays shown.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each ram As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMemory").Get()
            factor = ram("FormFactor")
            ramtype = ram("MemoryType")
            ramtype2 = ram("SMBIOSMemoryType")
            ramtypedetail = ram("TypeDetail")
            memorytype()
            memorytypedetail()
            formfactor()
        Next
    End Sub

End Class
