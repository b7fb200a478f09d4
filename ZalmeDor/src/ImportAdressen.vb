' Imports a customer from an external system into the ofAdressen address table, reusing an
' existing record when one matches. ImportCustomer joins the delivery row into one address string
' and looks up an IDNR by last name, cleaned phone and address prefix. Only when nothing matches
' and a delivery address exists does it add a new address row and a settings row. StripTel cleans
' phone numbers so lookup and stored value share one form. All three adapters share the intrasell
' MySQL connection, are written back at the end, and the function returns adr.
Imports IntraSell_Net_Base
Public Module ImportAdressen

    Public Function ImportCustomer(ExtSystem As String, customer As DataRow, deliverAddress As DataRow)
        ModuleLog.Log("ImportCustomer von " & ExtSystem & " " & customer("lastname"))
        Dim ds As New dsAdressen
        Dim oftaAdressen As New dsAdressenTableAdapters.ofadressenTableAdapter
        Dim otAdressen As New dsAdressen.ofadressenDataTable
        Dim oftaAdressenWeitere As New dsAdressenTableAdapters.ofadressen_weitereTableAdapter
        Dim otAdressenWeitere As New dsAdressen._ofadressen_weitereDataTable
        Dim otaAdressenSettings As New dsAdressenTableAdapters.ofadressen_settingsTableAdapter

        oftaAdressen.Connection = intrasell.MySQLConn
        oftaAdressenWeitere.Connection = intrasell.MySQLConn
        otaAdressenSettings.Connection = intrasell.MySQLConn

        ' Builds e.g. street "Hauptstr", housenumber "5", stock "2" into "Hauptstr 5, Stock: 2";
        ' each optional part sits in its own Try, so if reading or comparing it throws, only that
        ' part is left out.
        Dim deliverAddressString As String = ""
        If Not IsNothing(deliverAddress) Then
            deliverAddressString = deliverAddress("street")

            Try
                deliverAddressString = deliverAddressString + (" " + deliverAddress("housenumber"))
            Catch e As Exception
            End Try
            Try
                If deliverAddress("entrance") <> "" Then deliverAddressString = deliverAddressString + (", Eingang: " + deliverAddress("entrance"))
            Catch ex As Exception
            End Try
            Try
                If deliverAddress("stock") <> "" Then deliverAddressString = deliverAddressString + (", Stock: " + deliverAddress("stock"))
            Catch ex As Exception
            End Try
            Try
                If deliverAddress("door") <> "" Then deliverAddressString = deliverAddressString + (", Tür: " + deliverAddress("door"))
            Catch ex As Exception
            End Try
        End If

        ' Name and Tel are LIKE patterns without wildcards, while Adresse gets a trailing %, so
        ' stored addresses starting with the built string match; an empty string becomes "%" and
        ' matches any address.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("select idnr from ofAdressen where Name like @Name and Tel like @Tel and Adresse like @Adresse")
        cmd.Parameters.AddWithValue("Name", customer("lastname"))
        cmd.Parameters.AddWithValue("Tel", StripTel(customer("customertelephone")))
        cmd.Parameters.AddWithValue("Adresse", deliverAddressString & "%")

        Dim adr As Object = (intrasell.vars.FirstRow(cmd))
        ' A record is loaded only for a numeric first value; otherwise otAdressen stays empty and
        ' the create branch runs.
        If adr IsNot Nothing And IsNumeric(adr) Then

            oftaAdressen.FillByIDNR(otAdressen, adr)
        End If

        If otAdressen.Rows.Count = 0 Then
            ModuleLog.Log("Create customer with Vorname " & customer("firstname") & " and customer.customertelephone " & customer("customertelephone"))
            Dim recAdr As dsAdressen.ofadressenRow = ds.ofadressen.NewofadressenRow
            ' The freshly allocated IDNR keys both the address row and its settings row.
            adr = intrasell.vars.NextId("ofAdressen", "IDNR", "", True)


            recAdr.Status = "Neu"
            recAdr.IDNR = adr
            ' Left cuts each value to its column length, e.g. a 60-character last name keeps 50.
            recAdr.Firma = Left(customer("customerbusinessname"), 255)
            recAdr.Name = Left(customer("lastname"), 50)
            recAdr.Vorname = Left(customer("firstname"), 50)
            recAdr.Tel = Left(StripTel(customer("customertelephone")), 50)
            ' A failing email value is only logged; the record is still created without it.
            Try
                recAdr.Email = Left(customer("email"), 50)
            Catch exc As Exception
                ModuleLog.Log("Cannot set customer email, because of " + exc.Message)
                ModuleLog.Log(exc)
            End Try
            recAdr.AngelegtAn = Now
            recAdr.BHReferenz = ExtSystem

            Dim deliverAddr As DataRow = deliverAddress

            If Not IsNothing(deliverAddr) Then
                recAdr.Adresse = Left(deliverAddressString, 255)
                Try
                    ' Makes sure the postcode exists beforehand; a failure is logged and PLZ and
                    ' Ort are still stored.
                    IntraSell_DLL.IntraSellKunden.GetPLZCreateIfNeeded(43, deliverAddr("city"), deliverAddr("postcode"))
                Catch ex As Exception
                    ModuleLog.Log(String.Format("Fehlerhafte PLZ {0}", deliverAddr("postcode")))
                    ModuleLog.Log(ex.Message)
                End Try
                recAdr.PLZ = Left(deliverAddr("postcode"), 20)
                recAdr.Ort = Left(deliverAddr("city"), 50)
                recAdr.AngelegtAn = Now
                ' The row is added only in this branch, so without a delivery address nothing is
                ' inserted.
                ds.ofadressen.Rows.Add(recAdr)

                Dim recAdrSet As dsAdressen._ofadressen_settingsRow = ds._ofadressen_settings.New_ofadressen_settingsRow

                recAdrSet.IDNR = adr
                recAdrSet.Kundengruppe = "Online"
                ds._ofadressen_settings.Rows.Add(recAdrSet)
            Else
                ModuleLog.Log("customer with lastanme " & customer("lastname") & " has no address! Cancel import in IntraSell.")
            End If
        Else
            ModuleLog.Log("won't update, customer exists " & customer("lastname") & " " & customer("customertelephone"))
            ' The existing row is loaded unchanged, so the Update below writes no changes for it.
            oftaAdressen.FillByIDNR(ds.ofadressen, adr)
        End If
        ' Addresses are written before settings, whose row carries the same IDNR.
        oftaAdressen.Update(ds.ofadressen)
        oftaAdressenWeitere.Update(ds._ofadressen_weitere)
        otaAdressenSettings.Update(ds._ofadressen_settings)
        Return adr

    End Function
    ''' <summary>
    ''' Keeps only spaces, plus signs and digits: "+43 (1) 234-5" becomes "+43 1 2345"; an empty
    ''' input skips the loop and returns "".
    ''' </summary>
    Private Function StripTel(numberWithStrangeChars As String)
        Dim r As String = ""
        Dim l As String
        Dim lon As Integer = Len(numberWithStrangeChars) - 1
        For i As Integer = 0 To lon
            l = numberWithStrangeChars.Substring(i, 1)
            If l = " " Or l = "+" Or (l >= "0" And l <= "9") Then
                r = r + l
            End If
        Next
        Return r
    End Function
End Module
