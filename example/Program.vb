' Fills the registration-window texts and prints each slot's number and text, one a line.
Module Program
    Sub Main()
        LoadCustomTranslation()
        For slot = 0 To tlli.RegistrationFormTranslations.Count - 1
            Console.WriteLine($"{slot}: {tlli.RegistrationFormTranslations(slot)}")
        Next
    End Sub
End Module
