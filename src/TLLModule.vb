''' <summary>
''' Holds one shared licensing interface object and a routine that refills its registration-form
''' text list. The object is built once, when the module is first initialized, from the byte array
''' and the password string shown. LoadCustomTranslation then works on that same instance.
''' </summary>
Module TLLModule
    ''' <summary>
    ''' Byte array passed to the interface constructor on the next line. Module field initializers
    ''' run in the order written, so this array is already set when tlli is created.
    ''' </summary>
    Private bytInitChunk() As Byte = {0}
    ''' <summary>
    ''' Created at module initialization from the byte array, the password string and False. Every
    ''' caller in the program shares this one instance.
    ''' </summary>
    Public tlli As New TreeksLicensingLibrary2.EasyIntegration.TLLInterface(bytInitChunk, "YOUR_LICENSING_PASSWORD", False)
    ''' <summary>
    ''' Replaces the whole translation list, so calling it again gives the same contents rather than
    ''' a growing list.
    ''' </summary>
    Public Sub LoadCustomTranslation()
        ' Clearing first stops a repeated call from appending a second copy of every string.
        tlli.RegistrationFormTranslations.Clear()
        ' Each Add appends one entry, so a string's place in the list is its place in this
        ' sequence. For example, "Zamknij" ends up as the sixth entry.
        tlli.RegistrationFormTranslations.Add("License is activated. You can enter new license below.")
        tlli.RegistrationFormTranslations.Add("Hardware ID: ")
        tlli.RegistrationFormTranslations.Add(" (double-click to copy)")
        tlli.RegistrationFormTranslations.Add("We're now searching valid license online. Please allow few seconds...")
        tlli.RegistrationFormTranslations.Add("Your license was automatically activated.")
        tlli.RegistrationFormTranslations.Add("Zamknij")
        tlli.RegistrationFormTranslations.Add("Please enter your serial number.")
        tlli.RegistrationFormTranslations.Add("Poczekaj chwilę...")
        tlli.RegistrationFormTranslations.Add("Licencja została aktywowana, dziękujemy!")
        tlli.RegistrationFormTranslations.Add("It seems we're having issues with connection to activation server. Would you like to try offline activation?")
        tlli.RegistrationFormTranslations.Add("You must enter valid e-mail to activate your license.")
        tlli.RegistrationFormTranslations.Add("All files (*.*)")
        ' Same text as the eighth entry; both are kept as separate list positions.
        tlli.RegistrationFormTranslations.Add("Poczekaj chwilę...")
        tlli.RegistrationFormTranslations.Add("E-mail")
        tlli.RegistrationFormTranslations.Add("Serial number")
        tlli.RegistrationFormTranslations.Add("Anuluj")
        tlli.RegistrationFormTranslations.Add("Zarejestruj")
        tlli.RegistrationFormTranslations.Add("Kup licencję")
        tlli.RegistrationFormTranslations.Add("Wgraj plik z licencją")
        tlli.RegistrationFormTranslations.Add("Dane licencji")
        tlli.RegistrationFormTranslations.Add("Show more licensing options")
        tlli.RegistrationFormTranslations.Add("Migrate to new PC")
        tlli.RegistrationFormTranslations.Add("Offline activation")
        tlli.RegistrationFormTranslations.Add("Auto activation")
        tlli.RegistrationFormTranslations.Add("Skasuj licencję")
        tlli.RegistrationFormTranslations.Add("Kopiuj ID")
        tlli.RegistrationFormTranslations.Add("We have deactivated license on this computer.")
        tlli.RegistrationFormTranslations.Add("Licencja została usunięta.")
        tlli.RegistrationFormTranslations.Add("Hardware ID został skopiowany do schowka.")
        tlli.RegistrationFormTranslations.Add("Get offline license")
        tlli.RegistrationFormTranslations.Add("License is activated. License owner:")
        tlli.RegistrationFormTranslations.Add("How to activate license on offline computer")
        tlli.RegistrationFormTranslations.Add("1. Note your hardware ID:")
        tlli.RegistrationFormTranslations.Add("2. Note offline activation form URL")
        tlli.RegistrationFormTranslations.Add("3. Visit offline activation form on any other online computer, use hardware ID above and get license file for this PC.")
        ' Last entry, so the list holds 36 strings after this call.
        tlli.RegistrationFormTranslations.Add("4. Copy the activation file (using USB drive, etc) to offline computer and use it.")
    End Sub
End Module
