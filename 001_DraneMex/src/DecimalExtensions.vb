Imports System.Runtime.CompilerServices

Public Module DecimalExtensions

    ''' <summary>
    ''' Rond af op 2 decimalen, waarbij middelpunten van nul af worden afgerond.
    ''' </summary>
    <Extension()>
    Public Function ToBankersRounding(bedrag As Decimal) As Decimal
        ' Midpoints round away from zero: 2.345 gives 2.35 and -2.345 gives -2.35.
        Return Math.Round(bedrag, 2, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Geeft het ingevoerde bedrag terug als valutatekst,
    ''' waarbij het getal wordt afgerond op 2 decimalen en er
    ''' een symbool staat voor de munteenheid.
    ''' </summary>
    <Extension()>
    Public Function ToMooiePrijs(bedrag As Decimal) As String
        ' Rounding first makes midpoints go away from zero before the format applies its own
        ' rounding.
        bedrag = Math.Round(bedrag, 2, MidpointRounding.AwayFromZero)
        ' "{0:C}" uses the current thread culture for the symbol and separators.
        Return String.Format("{0:C}", bedrag)
    End Function


    ''' <summary>
    ''' Deelt een gegeven decimaal door het btw tarief
    ''' en rond af op 4 decimalen.
    ''' </summary>
    ''' <param name="btwTarief">btw tarief </param>
    <Extension()>
    Public Function ToExBtw(bedrag As Decimal, btwTarief As Decimal) As Decimal
        ' btwTarief is a percentage: 121 with 21 gives 121 / 1.21 = 100.0000. A rate of -100
        ' divides by zero and throws.
        Return Math.Round(bedrag / (1 + (btwTarief / 100)), 4, MidpointRounding.AwayFromZero)
    End Function
End Module
