''' <summary>
''' Command values numbered from zero in declaration order; inserting or reordering members
''' renumbers later ones.
''' </summary>
Public Enum WebOrderCommands
    ErstelleTagesbericht
    ErstelleTagesberichtMitarbeiter
    ErstelleMonatsbericht
    ErstelleTagesberichtKellner
    ErstelleMonatsberichtKellner
    ErstelleUmsatzbericht

    abschliessen
    abschliessenOhneRechnung
    print

    TischWechseln
End Enum
