Public Enum Kleur
    Rood
    <Description("Lichtgroen")>
    Groen
    Blauw
End Enum

<Flags>
Public Enum Rechten
    Geen = 0
    <Description("Mag lezen")>
    Lezen = 1
    Schrijven = 2
    Verwijderen = 4
End Enum

Public Class EnumExtensionsTests
    <Fact>
    Public Sub GetDescription_AndGetValues()
        Assert.Equal("Lichtgroen", Kleur.Groen.GetDescription())
        Assert.Equal({Kleur.Rood, Kleur.Groen, Kleur.Blauw}, EnumExtensions.GetValues(Of Kleur)().ToArray())
    End Sub

    ' Each name of a combination takes its own Description, or its name when it has none; a value
    ' that no member has gives its number.
    <Theory>
    <InlineData(Rechten.Lezen Or Rechten.Schrijven, "Mag lezen, Schrijven")>
    <InlineData(Rechten.Schrijven Or Rechten.Verwijderen, "Schrijven, Verwijderen")>
    <InlineData(CType(16, Rechten), "16")>
    Public Sub GetDescription_OfFlagsCombination(waarde As Rechten, tekst As String)
        Assert.Equal(tekst, waarde.GetDescription())
    End Sub
End Class
