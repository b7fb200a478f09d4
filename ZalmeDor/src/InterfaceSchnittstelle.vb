' Declares, without implementation, what a pluggable component exposes: loading, two file checks,
' an icon bitmap and an active flag.
Imports IntraSell_Net_Base
Imports IntraSell_DLL

Public Interface InterfaceSchnittstelle
    Sub Lade()
    Sub FileImportCheck()
    Sub FileNOKCheck()
    Function PopUpIcon() As System.Drawing.Bitmap
    Function IsAktiv() As Boolean
    ''' <summary>
    ''' Takes a single typed buchvorgangRow from the dsVorgang dataset, not the whole table.
    ''' </summary>
    Sub OrderImportiert(letzteNeueBestellung As dsVorgang.buchvorgangRow)

End Interface
