''' <summary>
''' Holds the contact details, product titles, product numbers and key paths for three brands, and
''' SetCompany copies one brand's set into the _Display fields, _ProductNumber and _RegistrationKey.
''' The brand comes from the assembly's Trademark attribute and the product from its ProductName
''' attribute, so the same code shows different details depending only on those two values. The
''' _Display fields stay unset until SetCompany runs, while _CompanyName, _ProductName, _ProgramName
''' and _ProgramTitle are filled from the application info when the module's fields are initialized.
''' </summary>
Friend Module CompanyInfo

    ''' <summary>
    ''' SetCompany matches these against the assembly's Trademark value exactly. _DraneZo selects
    ''' the Progressive constants, _PrilerexSoftwareCompany the Prilerex ones, and _QuasaZo the
    ''' Virtual ones.
    ''' </summary>
    Friend Const _DraneZo As String = "Fabrikam Designs"
    Friend Const _PrilerexSoftwareCompany As String = "Northwind Media Group"
    Friend Const _QuasaZo As String = "Contoso Audio"
    ''' <summary>
    ''' These fields are assigned only by SetCompany within this module.
    ''' </summary>
    Friend _DisplayCompanyName As String
    Friend _DisplayProductTitle As String
    Friend _DisplayEmailAddress As String
    Friend _DisplayWebAddress As String
    Friend _DisplayPhoneNumber As String
    Friend _DisplayAddress As String
    Friend _DisplayCity As String
    ''' <summary>
    ''' _ProductNumber and _RegistrationKey are set together with _DisplayProductTitle, inside the
    ''' inner product Select of SetCompany.
    ''' </summary>
    Friend _ProductNumber As Integer
    Friend _RegistrationKey As String

    ''' <summary>
    ''' Each brand has one title per product; SetCompany picks the one that matches both its brand
    ''' branch and the product name.
    ''' </summary>
    Friend Const _ProgressiveDjpTitle As String = "Virtual DJ Pro 2007"
    Friend Const _PrilerexDjpTitle As String = "EzDJPro"
    Friend Const _VirtualDjpTitle As String = "Virtual DJ"

    ''' <summary>
    ''' All three brands share the same cart title, so for that product only the product number and
    ''' the contact details differ between brands.
    ''' </summary>
    Friend Const _ProgressiveVcmTitle As String = "Virtual Cart Machine"
    Friend Const _PrilerexVcmTitle As String = "Virtual Cart Machine"
    Friend Const _VirtualVcmTitle As String = "Virtual Cart Machine"

    Friend Const _ProgressiveEmail As String = "mailto:support@fabrikam-designs.example"
    Friend Const _PrilerexEmail As String = "mailto:support@northwind-media.example"
    Friend Const _VirtualEmail As String = "mailto:support@contoso-audio.example"

    ''' <summary>
    ''' The declaration order here differs from the other groups, but SetCompany picks each constant
    ''' by name, so the order has no effect.
    ''' </summary>
    Friend Const _PrilerexPhone As String = "555-555-0102"
    Friend Const _ProgressivePhone As String = "555-555-0101"
    Friend Const _VirtualPhone As String = "555-555-0103"

    Friend Const _ProgressiveWeb As String = "http://www.fabrikam-designs.example"
    Friend Const _PrilerexWeb As String = "http://www.northwind-media.example"
    Friend Const _VirtualWeb As String = "http://www.contoso-audio.example"

    Friend Const _ProgressiveAddress As String = "100 Main Street"
    Friend Const _PrilerexAddress As String = "P.O. Box 1000"
    Friend Const _VirtualAddress As String = "200 Elm Street Suite 100"

    Friend Const _ProgressiveCity As String = "Springfield, ST 00001"
    Friend Const _PrilerexCity As String = "Riverton, ST 00002"
    Friend Const _VirtualCity As String = "Lakeside, ST 00003"

    ''' <summary>
    ''' The six numbers are distinct, one per brand and product pair, so _ProductNumber alone tells
    ''' which pair SetCompany chose.
    ''' </summary>
    Friend Const _PrilerexDjpProductNumber As Integer = 10
    Friend Const _PrilerexVcmProductNumber As Integer = 12
    Friend Const _ProgressiveDjpProductNumber As Integer = 11
    Friend Const _ProgressiveVcmProductNumber As Integer = 13
    Friend Const _VirtualDjpProductNumber As Integer = 14
    Friend Const _VirtualVcmProductNumber As Integer = 15

    ''' <summary>
    ''' These paths depend on the product only: every brand gets the same key for the same product.
    ''' </summary>
    Friend Const _DjpRegistrationKey As String = "Software\System Software\Quartz\DJP"
    Friend Const _VcmRegistrationKey As String = "Software\AppDataHigh\Sandstone\MCV"

    ''' <summary>
    ''' These initializers run once, when the module's fields are first initialized, and SetCompany
    ''' does not refresh them.
    ''' </summary>
    Friend _CompanyName As String = My.Application.Info.CompanyName
    Friend _ProductName As String = My.Application.Info.ProductName
    Friend _ProgramName As String = My.Application.Info.AssemblyName
    Friend _ProgramTitle As String = My.Application.Info.Title
    ''' <summary>
    ''' A fixed literal, derived neither from the assembly attributes nor from SetCompany.
    ''' </summary>
    Friend _WeatherApp As String = "Virtual Cart Machine Weather"

    ''' <summary>
    ''' Must run before any _Display field is read. A trademark matching none of the three constants
    ''' falls back to the _QuasaZo values. A product name other than "DJPro" or "Virtual Cart
    ''' Machine" leaves the product title, number and key unchanged, which on a first call means
    ''' empty or zero.
    ''' </summary>
    Friend Sub SetCompany()
        ' The whole Trademark text is compared against each brand name, and a trademark equal to
        ' none of them drops to Case Else.
        Select Case My.Application.Info.Trademark
            Case _DraneZo
                _DisplayCompanyName = _DraneZo
                _DisplayEmailAddress = _ProgressiveEmail
                _DisplayWebAddress = _ProgressiveWeb
                _DisplayPhoneNumber = _ProgressivePhone
                _DisplayAddress = _ProgressiveAddress
                _DisplayCity = _ProgressiveCity
                ' The product name is tested only after the brand's contact fields are set, so an
                ' unknown product still gets the full contact details.
                Select Case My.Application.Info.ProductName
                    Case "DJPro"
                        _DisplayProductTitle = _ProgressiveDjpTitle
                        _ProductNumber = _ProgressiveDjpProductNumber
                        _RegistrationKey = _DjpRegistrationKey
                    Case "Virtual Cart Machine"
                        _DisplayProductTitle = _ProgressiveVcmTitle
                        _ProductNumber = _ProgressiveVcmProductNumber
                        _RegistrationKey = _VcmRegistrationKey
                End Select
            ' Same shape as the branch above, using the Prilerex constants and product numbers.
            Case _PrilerexSoftwareCompany
                _DisplayCompanyName = _PrilerexSoftwareCompany
                _DisplayEmailAddress = _PrilerexEmail
                _DisplayWebAddress = _PrilerexWeb
                _DisplayPhoneNumber = _PrilerexPhone
                _DisplayAddress = _PrilerexAddress
                _DisplayCity = _PrilerexCity
                Select Case My.Application.Info.ProductName
                    Case "DJPro"
                        _DisplayProductTitle = _PrilerexDjpTitle
                        _ProductNumber = _PrilerexDjpProductNumber
                        _RegistrationKey = _DjpRegistrationKey
                    Case "Virtual Cart Machine"
                        _DisplayProductTitle = _PrilerexVcmTitle
                        _ProductNumber = _PrilerexVcmProductNumber
                        _RegistrationKey = _VcmRegistrationKey
                End Select
            ' Selects the Virtual constants; Case Else below assigns the identical values.
            Case _QuasaZo
                _DisplayCompanyName = _QuasaZo
                _DisplayEmailAddress = _VirtualEmail
                _DisplayWebAddress = _VirtualWeb
                _DisplayPhoneNumber = _VirtualPhone
                _DisplayAddress = _VirtualAddress
                _DisplayCity = _VirtualCity
                Select Case My.Application.Info.ProductName
                    Case "DJPro"
                        _DisplayProductTitle = _VirtualDjpTitle
                        _ProductNumber = _VirtualDjpProductNumber
                        _RegistrationKey = _DjpRegistrationKey
                    Case "Virtual Cart Machine"
                        _DisplayProductTitle = _VirtualVcmTitle
                        _ProductNumber = _VirtualVcmProductNumber
                        _RegistrationKey = _VcmRegistrationKey
                End Select
            ' Mirrors the _QuasaZo branch; change both together.
            Case Else
                _DisplayCompanyName = _QuasaZo
                _DisplayEmailAddress = _VirtualEmail
                _DisplayWebAddress = _VirtualWeb
                _DisplayPhoneNumber = _VirtualPhone
                _DisplayAddress = _VirtualAddress
                _DisplayCity = _VirtualCity
                Select Case My.Application.Info.ProductName
                    Case "DJPro"
                        _DisplayProductTitle = _VirtualDjpTitle
                        _ProductNumber = _VirtualDjpProductNumber
                        _RegistrationKey = _DjpRegistrationKey
                    Case "Virtual Cart Machine"
                        _DisplayProductTitle = _VirtualVcmTitle
                        _ProductNumber = _VirtualVcmProductNumber
                        _RegistrationKey = _VcmRegistrationKey
                End Select
        End Select
    End Sub

End Module
