Namespace Global.IntraSell_Net_Web_Data_DLL

    ''' <summary>
    ''' Imports an order file that the user chose, on the same path as the plugins' in-folders.
    ''' </summary>
    Public Module ModuleImportVorgang

        ''' <summary>
        ''' The file name without ".xml" is the platform's order id. Returns the new order, or
        ''' Nothing when this order was imported before.
        ''' </summary>
        Public Function ImportFile(ByVal file As String, ByVal system As String) As WebOrderData.buchvorgangRow
            Dim auftrag As New DataSet
            auftrag.ReadXml(file, XmlReadMode.InferSchema)
            Dim importVorgang As New Global.ZalmeDor.ImportVorgang
            Return importVorgang.buchVorgang_Create_Auftrag(auftrag, system, IO.Path.GetFileName(file).Replace(".xml", ""))
        End Function
    End Module
End Namespace
