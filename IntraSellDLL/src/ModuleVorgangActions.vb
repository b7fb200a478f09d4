' String constants for the status values and type codes of a Vorgang. The structures hold only
' Const members, so they act as named value groups, never as instances.
Imports Microsoft.EntityFrameworkCore

Public Structure VorgangStatus
    Public Const NEU = "NEU"
    Public Const ANGENOMMEN = "ANGENOMMEN"
    Public Const KUECHE = "KUECHE"
    ''' <summary>
    ''' The value has a space where the name has an underscore.
    ''' </summary>
    Public Const WIRD_ZUGESTELLT = "WIRD ZUGESTELLT"
    Public Const ZUGESTELLT = "ZUGESTELLT"
    Public Const ZUSPAET = "ZUSPAET"
    Public Const NICHT_ZUGESTELLT = "NICHT ZUGESTELLT"

    ''' <summary>
    ''' These four values are lowercase or mixed case, unlike the uppercase statuses above.
    ''' </summary>
    Public Const ABGESCHLOSSEN = "abgeschlossen"
    Public Const AUSGEDRUCKT = "ausgedruckt"
    Public Const STORNIERT = "storniert"
    Public Const GEPARKT = "Geparkt"

End Structure

Public Structure VorgangTypen
    Public Const AN = "AN"
    Public Const AU = "AU"
    Public Const AR = "AR"
    Public Const LI = "LI"

    Public Const RE = "RE"
        Public Const GU = "GU"
        Public Const LE = "LE"
        Public Const LA = "LA"
    Public Const LAU = "LAU"
    Public Const KU = "KU"
End Structure
