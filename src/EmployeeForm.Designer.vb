Partial Class EmployeeForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImagePreview As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPicture As System.Windows.Forms.PictureBox
    Friend WithEvents HintLabel2 As System.Windows.Forms.Label
    Friend WithEvents NameInput As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel2 As System.Windows.Forms.Label
    Friend WithEvents EmailInput As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents BirthDateLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneInput As System.Windows.Forms.TextBox
    Friend WithEvents JobTitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubscribeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SubscribeLabel As System.Windows.Forms.Label
    Friend WithEvents AddressInput As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents CityInput As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeInput As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateInput As System.Windows.Forms.TextBox
    Friend WithEvents CountryInput As System.Windows.Forms.TextBox
    Friend WithEvents FaxInput As System.Windows.Forms.TextBox
    Friend WithEvents MobileInput As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteInput As System.Windows.Forms.TextBox
    Friend WithEvents CompanyInput As System.Windows.Forms.TextBox
    Friend WithEvents CompanyLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents ReferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ReferenceInput As System.Windows.Forms.TextBox
    Friend WithEvents RemarksInput As System.Windows.Forms.TextBox
    Friend WithEvents SummaryInput As System.Windows.Forms.TextBox
    Friend WithEvents DetailsInput As System.Windows.Forms.TextBox
    Friend WithEvents ContactInput As System.Windows.Forms.TextBox
    Friend WithEvents CommentInput As System.Windows.Forms.TextBox
    Friend WithEvents CommentLabel2 As System.Windows.Forms.Label
    Friend WithEvents ExtraInput As System.Windows.Forms.TextBox
    Friend WithEvents ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents OptionalLabel As System.Windows.Forms.Label
    Friend WithEvents OptionalInput As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceCodeInput As System.Windows.Forms.TextBox
    Friend WithEvents _birthDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents QuantityPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents AmountPicker As System.Windows.Forms.NumericUpDown
    Friend WithEvents TotalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TotalInput As System.Windows.Forms.TextBox
    Friend WithEvents TotalCodeInput As System.Windows.Forms.TextBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label

End Class
