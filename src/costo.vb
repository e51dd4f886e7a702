''' <summary>
''' Holds five cost values that the constructor sets from its arguments in order, plus five matching
''' int-prefixed fields that the constructor always sets to fixed small constants.
''' </summary>
Public Class costo
    Public Falla, Gas, Carbon, FuelOil, GasOil As Double
    Public intFalla, intGas, intCarbon, intFuelOil, intGasOil As Double

    Public Sub New(ByVal Cfalla As Double, ByVal Cgas As Double, ByVal Ccarbon As Double, ByVal CFuel As Double, ByVal CGasOil As Double)
        intFalla = 0.001
        intGas = 3.6700000000000004E-05
        intCarbon = 0.000001
        intFuelOil = 0.000001
        intGasOil = 0.000001
        Falla = Cfalla
        Gas = Cgas
        Carbon = Ccarbon
        FuelOil = CFuel
        GasOil = CGasOil
    End Sub
End Class
