' Both tests work on the one module-wide tlli, so they stay in one class and run one after the other.
Public Class TLLModuleTests
    <Fact>
    Public Sub LoadCustomTranslationFillsEverySlotInOrder()
        LoadCustomTranslation()
        Dim texts = tlli.RegistrationFormTranslations
        Assert.Equal(36, texts.Count)
        Assert.Equal("License is activated. You can enter new license below.", texts(0))
        Assert.Equal("Poczekaj chwilę...", texts(7))
        Assert.Equal("Poczekaj chwilę...", texts(12))
        Assert.Equal("4. Copy the activation file (using USB drive, etc) to offline computer and use it.", texts(35))
    End Sub

    <Fact>
    Public Sub LoadCustomTranslationReplacesEarlierTexts()
        tlli.RegistrationFormTranslations.Add("left over")
        LoadCustomTranslation()
        LoadCustomTranslation()
        Assert.Equal(36, tlli.RegistrationFormTranslations.Count)
    End Sub
End Class
