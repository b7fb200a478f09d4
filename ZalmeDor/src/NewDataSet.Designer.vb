Friend Class NewDataSet
End Class
