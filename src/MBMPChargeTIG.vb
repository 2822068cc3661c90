''' <summary>
''' Holds three public bitmap arrays, each sized by the constant length.
''' </summary>
Module MBMPChargeTIG
    Private Const length As Integer = 1
    Public ImgBMP_Charge(length - 1) As Bitmap
    Public ImgBMP_Charge_New(length - 1) As Bitmap
    Public ImgBMP_Charge_Mini(length - 1) As Bitmap

End Module
