Imports System.Drawing
Imports IntraSell_DLL
Imports IntraSell_DLL.Printing

''' <summary>
''' Printing.ClassPrinter under ClassTickets: the ESC/POS text, the .POS files and the printer
''' device, which the settings name as a plain file here. SqlToText needs the Jet engine and is
''' not run.
''' </summary>
Public Class PrinterTests
    ''' <summary>
    ''' The printer_device setting names this temporary file, so everything sent to the device can
    ''' be read back.
    ''' </summary>
    Private ReadOnly drucker As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' There is no database reset here, because these tests need only the settings file.
    ''' </summary>
    Public Sub New()
        Using settings As New ClassSettings
            settings.Write("printer_device", drucker)
        End Using
    End Sub

    Private Function Gedruckt() As String
        ' ISO-8859-1 maps each byte to one character, so the file compares directly with the
        ' ticket strings, ChrW(228) included.
        Return System.Text.Encoding.GetEncoding(28591).GetString(IO.File.ReadAllBytes(drucker))
    End Function

    <Fact>
    Public Sub TextHelpersBuildTicketLines()
        Dim p As New ClassTickets
        ' Centring pads on the left only: "ABC" gets 19 spaces and "AB" 20. A trailing line break
        ' does not count toward the width.
        Assert.Equal(Space(19) & "ABC", p.Center("ABC"))
        Assert.Equal(Space(20) & "AB" & vbCrLf, p.Center("AB" & vbCrLf))
        Assert.Equal("Tax:", p.t("Tax:", 0))
        ' t pads the text on the right to the given width, and width 0 leaves it as is.
        Assert.Equal("A) Stake  ", p.t("A) Stake", 10))
        Assert.Equal(ChrW(29) & "H" & ChrW(2) & ChrW(29) & "h" & ChrW(80) & ChrW(29) & "k" & ChrW(73) & ChrW(4) & "{BT1", p.PrintBC("T1"))
    End Sub

    <Fact>
    Public Sub TicketIsWrittenToItsFileAndSentToTheDeviceThenTheDrawerOpens()
        Dim p As New ClassTickets
        Dim ticket As String = p.Center("Test") & p.LF & p.PrintBC("42") & ChrW(228) & p.TEAR
        ' The ticket is written to its .POS file and sent from there to the device. The drawer
        ' command follows it on the device.
        p.WriteFile(p.PRINT_FILENAME_CANCEL, ticket)
        p.PrintFile(p.PRINT_FILENAME_CANCEL, Nothing)
        p.OpenKassa()
        Assert.Equal(IO.Path.Combine(ClassSettings.GetDataPath() & "print", "RD2C.POS"), p.PRINT_FILENAME_CANCEL)
        ' The file holds one byte per character, ChrW(228) included.
        Assert.Equal(ticket.Length, IO.File.ReadAllBytes(p.PRINT_FILENAME_CANCEL).Length)
        Assert.Equal(ticket & ChrW(27) & "p" & ChrW(0) & ChrW(25) & ChrW(250), Gedruckt())
    End Sub

    <Fact>
    Public Sub TicketHeadPrintsTheLogoAsRaster()
        Dim logo As New Bitmap(10, 2)
        For x As Integer = 0 To 7
            logo.SetPixel(x, 0, Color.Black)
        Next
        logo.SetPixel(9, 1, Color.White)
        Dim p As New ClassTickets With {.HW_CONFIG = 1, .HIDE_ADDRESS = True, .logoImage = logo}
        ' With HIDE_ADDRESS set, the head text is only the centred dash line, while the logo goes
        ' to the device as a raster command.
        Assert.Equal(Space(20) & "-" & vbLf, p.printTicketHead("T1"))
        Dim raster As String = ChrW(29) & "v0" & ChrW(0) & ChrW(2) & ChrW(0) & ChrW(2) & ChrW(0) & ChrW(255) & ChrW(0) & ChrW(0) & ChrW(0)
        Assert.Equal(raster, Gedruckt())
        ' The same raster bytes are also kept in Logo.POS in the print folder.
        Assert.Equal(raster.Length, IO.File.ReadAllBytes(ClassPrinter.PRINTFOLDER & "Logo.POS").Length)
    End Sub
End Class
