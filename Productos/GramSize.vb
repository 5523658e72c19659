''' <summary>
''' Six enums hold the same five nutrient figures as Integer constants: three for liquids and three
''' for solids. Callers read a figure by casting, so CInt(SolidoDoce.sodio) gives 350.
''' </summary>
Public Enum LiquidoTrece
    grasa = 2
    grasaSaturada = 1
    sodio = 300
    azucar = 20
    calorias = 70
End Enum

Public Enum LiquidoCatorce
    grasa = 2
    grasaSaturada = 1
    sodio = 300
    azucar = 15
    calorias = 60
End Enum

Public Enum LiquidoDoce
    grasa = 2
    grasaSaturada = 1
    sodio = 300
    azucar = 25
    calorias = 80
End Enum

Public Enum SolidoTrece
    grasa = 12
    ''' <summary>
    ''' In each solid enum, grasaSaturada is half of grasa (here 6 of 12).
    ''' </summary>
    grasaSaturada = 6
    sodio = 325
    azucar = 25
    calorias = 450
End Enum

Public Enum SolidoCatorce
    grasa = 10
    grasaSaturada = 5
    sodio = 300
    azucar = 20
    calorias = 400
End Enum

Public Enum SolidoDoce
    grasa = 14
    grasaSaturada = 7
    sodio = 350
    azucar = 30
    calorias = 500
End Enum
