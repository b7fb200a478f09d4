''' <summary>
''' Holds the result of a license check and renders it as a JSON object string. ToJson writes every
''' field as quoted text; the Boolean, the decimal and the dates are converted by string
''' concatenation.
''' </summary>
Public Class LizenzCheck
    Public Const LIZENZ_OK As String = "LIZENZ_OK"
    Public Const LIZENZ_ABGELAUFEN As String = "LIZENZ_ABGELAUFEN"
    Public Const LIZENZ_UNGUELTIG As String = "LIZENZ_UNGUELTIG"
    Public Gueltig As Boolean
    Public Ergebnis As String
    Public Lizenzkey As String
    Public UID As String
    Public MonatlicheGebuehr As Decimal
    Public Firma As String
    Public GueltigSeit As Date
    Public GueltigBis As Date

    Public Function ToJson() As String
        Dim tmp As String
        tmp = """Ergebnis"":""" & Ergebnis & """"
        tmp &= ", ""Gueltig"":""" & Gueltig & """"
        tmp &= ", ""Lizenzkey"":""" & Lizenzkey & """"
        tmp &= ", ""UID"":""" & UID & """"
        tmp &= ", ""MonatlicheGebuehr"":""" & MonatlicheGebuehr & """"
        tmp &= ", ""Firma"":""" & Firma & """"
        tmp &= ", ""GueltigSeit"":""" & GueltigSeit & """"
        tmp &= ", ""GueltigBis"":""" & GueltigBis & """"
        ' The braces are added last, around comma-joined pairs; for example,
        ' {"Ergebnis":"LIZENZ_OK", "Gueltig":"True", ...}.
        Return "{" & tmp & "}"
    End Function
End Class
