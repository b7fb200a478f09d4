Public Enum Systems
    bradavik = 0
    bradavikposapi = 1
    mjam = 2
    foodraum = 3
    essenservice = 4
    VIP = 5
    hungrylama = 6
    appsmart = 7
End Enum
