Imports System.Reflection
Imports IntraSell_DLL
Imports ZalmeDor

''' <summary>
''' The program's own objects as the program joins them: its default main window, its settings.
''' </summary>
Public Module Programm
    ''' <summary>
    ''' The default instance of FormStart (My.Forms.FormStart), the one the program shows and the
    ''' import queues its orders in.
    ''' </summary>
    Public Function MainForm() As FormStart
        ' FoodraumClient and VIPClient keep the settings they read first for the whole run; here they
        ' read the file as it is now, as at a start of the program.
        For Each modul In {"ZalmeDor.FoodraumClient", "ZalmeDor.VIPClient"}
            GetType(FormStart).Assembly.GetType(modul).GetField("settings", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, New ClassSettings)
        Next
        Dim myProject As Type = GetType(FormStart).Assembly.GetType("ZalmeDor.My.MyProject")
        Dim forms As Object = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty("FormStart").GetValue(forms), FormStart)
    End Function

    ''' <summary>
    ''' Runs the program's message loop (its timers, the continuations of its downloads) until the
    ''' condition holds; False after the given seconds.
    ''' </summary>
    Public Function WarteBis(bedingung As Func(Of Boolean), Optional sekunden As Integer = 30) As Boolean
        Dim ende As Date = Now.AddSeconds(sekunden)
        Do
            System.Windows.Forms.Application.DoEvents()
            If bedingung() Then Return True
            Threading.Thread.Sleep(50)
        Loop While Now < ende
        Return False
    End Function

    Public Sub Setting(key As String, value As String)
        Using settings As New ClassSettings
            settings.Write(key, value)
        End Using
    End Sub

    ''' <summary>
    ''' A new folder ".../name/in/" below the temp folder.
    ''' </summary>
    Public Function InFolder(name As String) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "zalmedor_" & Guid.NewGuid().ToString("N"), name, "in") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' The running processes whose command line names this program file.
    ''' </summary>
    Public Function Prozesse(exe As String) As Process()
        Return Process.GetProcesses().Where(Function(p)
                                                Try
                                                    Return IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains(exe)
                                                Catch ex As Exception
                                                    Return False
                                                End Try
                                            End Function).ToArray()
    End Function

    ''' <summary>
    ''' Answers the next file dialog the program opens with this file, as the user would: types
    ''' it into "File name" and presses "Open".
    ''' </summary>
    Public Sub DateiWaehlen(datei As String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().FirstOrDefault(Function(x) x.Text = "Open")
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   dialog.Controls.OfType(Of System.Windows.Forms.ComboBox)().ElementAt(1).Text = datei
                                   dialog.Controls.OfType(Of System.Windows.Forms.Button)().First(Function(b) b.Text = "Open").PerformClick()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' An order file in the shape of the template the converters fill. Each product is
    ''' "name;count;price;category" with optional side dishes appended as "|name;price".
    ''' </summary>
    Public Function OrderXml(lastname As String, telephone As String, discount As String, deliverycosts As String, total As String, ParamArray products As String()) As String
        Dim xml As New Text.StringBuilder
        xml.Append("<?xml version=""1.0"" encoding=""utf-8""?><order><restaurant restaurantid=""r1"" /><customer><customername>Anna " & lastname & "</customername>")
        xml.Append("<customerbusinessname></customerbusinessname><firstname>Anna</firstname><lastname>" & lastname & "</lastname><customertelephone>" & telephone & "</customertelephone>")
        xml.Append("<email>anna@example.org</email></customer><deliveryaddress><street>Hauptstraße</street><housenumber>5</housenumber><entrance></entrance><stock>2</stock>")
        xml.Append("<door>7</door><postcode>1010</postcode><deliveryarea></deliveryarea><city>Wien</city></deliveryaddress><paydetails><paymentmethod reference="""">CASH</paymentmethod>")
        xml.Append("<electronicallypaid>false</electronicallypaid></paydetails><customerremarks>Bitte läuten</customerremarks><products>")
        For Each p As String In products
            Dim teile As String() = p.Split("|"c)
            Dim f As String() = teile(0).Split(";"c)
            xml.Append("<product><productid>" & f(0) & "</productid><number>" & f(1) & "</number><name>" & f(0) & "</name><price>" & f(2) & "</price><categoryname>" & f(3) & "</categoryname><sidedishesinfo>")
            For Each s As String In teile.Skip(1)
                xml.Append("<sidedish><id>" & s.Split(";"c)(0) & "</id><name>" & s.Split(";"c)(0) & "</name><price>" & s.Split(";"c)(1) & "</price></sidedish>")
            Next
            xml.Append("</sidedishesinfo></product>")
        Next
        xml.Append("</products>")
        If discount IsNot Nothing Then xml.Append("<discounts><discount><discountname>Neukunde</discountname><discountprice>" & discount & "</discountprice></discount></discounts>")
        xml.Append("<amounts><deliverycosts>" & deliverycosts & "</deliverycosts><total>" & total & "</total></amounts>")
        xml.Append("<deliverytime>18:30</deliverytime><orderdate>2026-12-15T18:00:00</orderdate><delivery>true</delivery></order>")
        Return xml.ToString()
    End Function
End Module
