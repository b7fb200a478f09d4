Imports System.Data.OleDb

Namespace Printing
''' <summary>
''' Base of the ticket printouts: ESC/POS text helpers, the .POS files in PRINTFOLDER and the
''' printer device. Settings: printer_device (the device or file the printer and the cash drawer
''' are reached through) and printer_database (the Access file the ticket SQL runs on).
''' </summary>
Public Class ClassPrinter

    Public Shared PRINTFOLDER As String = ClassSettings.GetDataPath() & "print" & IO.Path.DirectorySeparatorChar
    Public PRINT_FILENAME As String = PRINTFOLDER & "RD2.POS"

    ''' <summary>
    ''' 1 or 3 prints logoImage at the head of each ticket.
    ''' </summary>
    Public HW_CONFIG As Integer = 0
    Public logoImage As Image = Nothing
    Public HIDE_ADDRESS As Boolean = False

    Public Const ZEILENBREITE As Integer = 42
    Public Const LF As String = vbLf
    ''' <summary>
    ''' GS V 66 0: feed to the cutter and cut.
    ''' </summary>
    Public Const TEAR As String = ChrW(29) & "VB" & ChrW(0)
    ''' <summary>
    ''' ESC p 0 25 250: pulse on pin 2, the cash drawer.
    ''' </summary>
    Public Const OPEN_CASSA As String = ChrW(27) & "p" & ChrW(0) & ChrW(25) & ChrW(250)

    Private Shared ReadOnly Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(28591)

    ''' <summary>
    ''' Puts the text in the middle of a ticket line; a closing line break stays at the end.
    ''' </summary>
    Public Function Center(text As String) As String
        Dim zeile As String = text.TrimEnd(vbCr, vbLf)
        Return Space(Math.Max(0, (ZEILENBREITE - zeile.Length) \ 2)) & text
    End Function

    ''' <summary>
    ''' A ticket text, padded to width characters when width is above 0.
    ''' </summary>
    Public Function t(text As String, width As Integer) As String
        Return text.PadRight(width)
    End Function

    ''' <summary>
    ''' The ticket id as a CODE128 barcode with its text below.
    ''' </summary>
    Public Function PrintBC(tid As String) As String
        Return ChrW(29) & "H" & ChrW(2) & ChrW(29) & "h" & ChrW(80) & ChrW(29) & "k" & ChrW(73) & ChrW(tid.Length + 2) & "{B" & tid
    End Function

    ''' <summary>
    ''' Writes the image as an ESC/POS raster (GS v 0; dark pixels are printed, transparent ones
    ''' not) to PRINTFOLDER and sends it to the printer when print is True.
    ''' </summary>
    Public Sub LoadImageToPOSPrinter(img As Image, print As Boolean, fileName As String)
        If img Is Nothing Then Exit Sub
        Dim bmp As New Bitmap(img)
        Dim breite As Integer = (bmp.Width + 7) \ 8
        Dim daten As New System.Text.StringBuilder(ChrW(29) & "v0" & ChrW(0) & ChrW(breite Mod 256) & ChrW(breite \ 256) & ChrW(bmp.Height Mod 256) & ChrW(bmp.Height \ 256))
        For y As Integer = 0 To bmp.Height - 1
            For x As Integer = 0 To breite * 8 - 1 Step 8
                Dim b As Integer = 0
                For bit As Integer = 0 To 7
                    If x + bit < bmp.Width AndAlso IstDunkel(bmp.GetPixel(x + bit, y)) Then b = b Or (128 >> bit)
                Next
                daten.Append(ChrW(b))
            Next
        Next
        WriteFile(PRINTFOLDER & fileName, daten.ToString())
        If print Then PrintFile(PRINTFOLDER & fileName, Nothing)
    End Sub

    Private Shared Function IstDunkel(farbe As Color) As Boolean
        Return farbe.A >= 128 AndAlso farbe.GetBrightness() < 0.5
    End Function

    ''' <summary>
    ''' Runs the SQL on the Access database of the tickets and gives up to maxRows rows, each a
    ''' line of its values separated by blanks.
    ''' </summary>
    Public Function SqlToText(sql As String, maxRows As Integer) As String
        Dim text As String = ""
        Using db As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Setting("printer_database"))
            db.Open()
            Using reader As OleDbDataReader = New OleDbCommand(sql, db).ExecuteReader()
                Dim rows As Integer = 0
                While rows < maxRows AndAlso reader.Read()
                    Dim werte As New List(Of String)
                    For i As Integer = 0 To reader.FieldCount - 1
                        werte.Add(reader(i).ToString())
                    Next
                    text = text & String.Join(" ", werte) & vbCrLf
                    rows += 1
                End While
            End Using
        End Using
        Return text
    End Function

    ''' <summary>
    ''' Writes the text byte for byte (characters 0-255) to the file.
    ''' </summary>
    Public Sub WriteFile(path As String, text As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(path)))
        IO.File.WriteAllBytes(path, Latin1.GetBytes(text))
    End Sub

    ''' <summary>
    ''' Sends the file to the printer: to device, or to the printer_device of the settings.
    ''' </summary>
    Public Sub PrintFile(path As String, device As String)
        SendToDevice(IO.File.ReadAllBytes(path), device)
    End Sub

    Public Sub OpenKassa()
        SendToDevice(Latin1.GetBytes(OPEN_CASSA), Nothing)
    End Sub

    Private Sub SendToDevice(daten As Byte(), device As String)
        If device Is Nothing Then device = Setting("printer_device")
        Using stream As New IO.FileStream(device, IO.FileMode.Append, IO.FileAccess.Write)
            stream.Write(daten, 0, daten.Length)
        End Using
    End Sub

    Private Shared Function Setting(key As String) As String
        Using settings As New ClassSettings
            Return settings.Read(key)
        End Using
    End Function
End Class
End Namespace
