Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim htmlForm As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        form1 = htmlForm
        htmlForm.ID = "form1"
        Dim lit11 As System.Web.UI.LiteralControl = __BuildControl__control11()
        Dim ctlResetNotification As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctlOriginalGenericField10 As System.Web.UI.WebControls.TextBox
        Dim lit921 As System.Web.UI.LiteralControl
        Dim ctlBottomPositionDivx As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim lit922 As System.Web.UI.LiteralControl
        Dim ctlBadPasswords As System.Web.UI.WebControls.TextBox
        Dim lit923 As System.Web.UI.LiteralControl
        Dim ctlBadPasswordFound As System.Web.UI.WebControls.TextBox
        Dim lit924 As System.Web.UI.LiteralControl
        Dim ctlLinkID As System.Web.UI.WebControls.TextBox
        Dim lit925, lit872 As System.Web.UI.LiteralControl
        Dim ctlPasswordVisible As System.Web.UI.WebControls.TextBox
        Dim lit926 As System.Web.UI.LiteralControl
        Dim ctlUserNameVisible As System.Web.UI.WebControls.TextBox
        Dim lit927 As System.Web.UI.LiteralControl
        Dim ctlPasswordStrengthVisible As System.Web.UI.WebControls.TextBox
        Dim lit928 As System.Web.UI.LiteralControl
        Dim ctlGenericField1Visible As System.Web.UI.WebControls.CheckBox
        Dim lit929 As System.Web.UI.LiteralControl
        Dim ctlGenericField2Visible As System.Web.UI.WebControls.CheckBox
        Dim lit930 As System.Web.UI.LiteralControl
        Dim ctlViewPermissionsDiv As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctlGenericField3Visible As System.Web.UI.WebControls.CheckBox
        Dim lit931 As System.Web.UI.LiteralControl
        Dim ctlGenericField4Visible As System.Web.UI.WebControls.CheckBox
        Dim lit932 As System.Web.UI.LiteralControl
        Dim ctlGenericField5Visible As System.Web.UI.WebControls.CheckBox
        Dim lit933 As System.Web.UI.LiteralControl
        Dim ctlGenericField6Visible As System.Web.UI.WebControls.CheckBox
        Dim lit934 As System.Web.UI.LiteralControl
        Dim ctlGenericField7Visible As System.Web.UI.WebControls.CheckBox
        Dim lit935, lit875 As System.Web.UI.LiteralControl
        Dim ctlGenericField8Visible As System.Web.UI.WebControls.CheckBox
        Dim lit936 As System.Web.UI.LiteralControl
        Dim ctlGenericField9Visible As System.Web.UI.WebControls.CheckBox
        Dim lit937 As System.Web.UI.LiteralControl
        Dim ctlGenericField10Visible As System.Web.UI.WebControls.CheckBox
        Dim lit938 As System.Web.UI.LiteralControl
        Dim ctlGenericField1FieldType As System.Web.UI.WebControls.TextBox
        Dim lit939 As System.Web.UI.LiteralControl
        Dim ctlGenericField2FieldType As System.Web.UI.WebControls.TextBox
        Dim lit940 As System.Web.UI.LiteralControl
        Dim ctlSaveProgressImage As System.Web.UI.WebControls.Image
        Dim ctlGenericField3FieldType As System.Web.UI.WebControls.TextBox
        Dim lit941 As System.Web.UI.LiteralControl
        Dim ctlGenericField4FieldType As System.Web.UI.WebControls.TextBox
        Dim lit942 As System.Web.UI.LiteralControl
        Dim ctlGenericField5FieldType As System.Web.UI.WebControls.TextBox
        Dim lit943 As System.Web.UI.LiteralControl
        Dim ctlGenericField6FieldType As System.Web.UI.WebControls.TextBox
        Dim lit944 As System.Web.UI.LiteralControl
        Dim ctlGenericField7FieldType As System.Web.UI.WebControls.TextBox
        Dim lit945, lit876 As System.Web.UI.LiteralControl
        Dim ctlGenericField8FieldType As System.Web.UI.WebControls.TextBox
        Dim lit946 As System.Web.UI.LiteralControl
        Dim ctlGenericField9FieldType As System.Web.UI.WebControls.TextBox
        Dim lit947 As System.Web.UI.LiteralControl
        Dim ctlGenericField10FieldType As System.Web.UI.WebControls.TextBox
        Dim lit948 As System.Web.UI.LiteralControl
        Dim ctlGenericField1PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit949 As System.Web.UI.LiteralControl
        Dim ctlGenericField2PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit950 As System.Web.UI.LiteralControl
        Dim ctlSaveButton As System.Web.UI.WebControls.LinkButton
        Dim ctlGenericField3PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit951 As System.Web.UI.LiteralControl
        Dim ctlGenericField4PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit952 As System.Web.UI.LiteralControl
        Dim ctlGenericField5PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit953 As System.Web.UI.LiteralControl
        Dim ctlGenericField6PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit954 As System.Web.UI.LiteralControl
        Dim ctlGenericField7PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit955, lit878 As System.Web.UI.LiteralControl
        Dim ctlGenericField8PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit956 As System.Web.UI.LiteralControl
        Dim ctlGenericField9PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit957 As System.Web.UI.LiteralControl
        Dim ctlGenericField10PasswordGeneratorID As System.Web.UI.WebControls.TextBox
        Dim lit958 As System.Web.UI.LiteralControl
        Dim ctlOriginalWebUserID As System.Web.UI.WebControls.TextBox
        Dim lit959 As System.Web.UI.LiteralControl
        Dim ctlOriginalWebPasswordID As System.Web.UI.WebControls.TextBox
        Dim lit960 As System.Web.UI.LiteralControl
        Dim ctlCancelButton As System.Web.UI.WebControls.LinkButton
        Dim ctlPrivilegedAccountID As System.Web.UI.WebControls.TextBox
        Dim lit961 As System.Web.UI.LiteralControl
        Dim ctlUserHasPermissionsToPrivilegedAccountCredential As System.Web.UI.WebControls.TextBox
        Dim lit962 As System.Web.UI.LiteralControl
        Dim ctlPermalink As System.Web.UI.WebControls.TextBox
        Dim lit963 As System.Web.UI.LiteralControl
        Dim ctlIE11PasswordFieldFix As System.Web.UI.WebControls.TextBox
        Dim lit964 As System.Web.UI.LiteralControl
        Dim ctlTitleRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit965, lit880 As System.Web.UI.LiteralControl
        Dim ctlUserNameRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit966 As System.Web.UI.LiteralControl
        Dim ctlDescriptionRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit967 As System.Web.UI.LiteralControl
        Dim ctlGenericField1RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit968 As System.Web.UI.LiteralControl
        Dim ctlGenericField2RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit969 As System.Web.UI.LiteralControl
        Dim ctlGenericField3RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit970 As System.Web.UI.LiteralControl
        Dim ctlRadScriptManager1 As Telerik.Web.UI.RadScriptManager
        Dim ctlPGIncludeAlphaSpecial As System.Web.UI.WebControls.CheckBox
        Dim ctlGenericField4RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit971 As System.Web.UI.LiteralControl
        Dim ctlGenericField5RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit972 As System.Web.UI.LiteralControl
        Dim ctlGenericField6RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit973 As System.Web.UI.LiteralControl
        Dim ctlGenericField7RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit974 As System.Web.UI.LiteralControl
        Dim ctlGenericField8RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit975, lit881 As System.Web.UI.LiteralControl
        Dim ctlGenericField9RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit976 As System.Web.UI.LiteralControl
        Dim ctlGenericField10RequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit977 As System.Web.UI.LiteralControl
        Dim ctlAccountTypeRequiredFieldValidator As System.Web.UI.WebControls.CustomValidator
        Dim lit978 As System.Web.UI.LiteralControl
        Dim ctlURLRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit979 As System.Web.UI.LiteralControl
        Dim ctlPasswordRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit980 As System.Web.UI.LiteralControl
        Dim ctlPGIncludeWordPhrases As System.Web.UI.WebControls.CheckBox
        Dim ctlConfirmPasswordRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit981 As System.Web.UI.LiteralControl
        Dim ctlExpiryDateRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit982 As System.Web.UI.LiteralControl
        Dim ctlNotesRequiredFieldValidator As System.Web.UI.WebControls.RequiredFieldValidator
        Dim lit983 As System.Web.UI.LiteralControl
        Dim ctlCompareValidator1 As System.Web.UI.WebControls.CompareValidator
        Dim lit984 As System.Web.UI.LiteralControl
        Dim ctlRegularExpressionValidator1 As System.Web.UI.WebControls.RegularExpressionValidator
        Dim lit985, lit882 As System.Web.UI.LiteralControl
        Dim ctlValidationSummary1 As System.Web.UI.WebControls.ValidationSummary
        Dim lit986 As System.Web.UI.LiteralControl
        Dim ctlHiddenPasswordField As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim lit987 As System.Web.UI.LiteralControl
        Dim ctlHidingClass As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim lit988 As System.Web.UI.LiteralControl
        Dim ctlSaveButton2 As System.Web.UI.WebControls.Button
        Dim lit989 As System.Web.UI.LiteralControl
        Dim ctlAddAuditLink As System.Web.UI.WebControls.LinkButton
        Dim lit990 As System.Web.UI.LiteralControl
        Dim ctlMinLength As System.Web.UI.WebControls.TextBox
        Dim ctlStartTimerButton As System.Web.UI.WebControls.Button
        Dim lit991, lit883 As System.Web.UI.LiteralControl
        Dim ctlMaxLength As System.Web.UI.WebControls.TextBox
        Dim lit884 As System.Web.UI.LiteralControl
        Dim ctlLowerCaseChars As System.Web.UI.WebControls.CheckBox
        Dim lit885, lit12 As System.Web.UI.LiteralControl
        Dim ctlUpperCaseChars As System.Web.UI.WebControls.CheckBox
        Dim lit886 As System.Web.UI.LiteralControl
        Dim ctlNumberChars As System.Web.UI.WebControls.CheckBox
        Dim lit887 As System.Web.UI.LiteralControl
        Dim ctlIncludeHigherAlphaRatio As System.Web.UI.WebControls.CheckBox
        Dim lit888 As System.Web.UI.LiteralControl
        Dim ctlIncludeAmbiguousChars As System.Web.UI.WebControls.CheckBox
        Dim lit889 As System.Web.UI.LiteralControl
        Dim ctlIncludeSpecialChars As System.Web.UI.WebControls.CheckBox
        Dim lit890 As System.Web.UI.LiteralControl
        Dim ctlTimer1 As System.Web.UI.Timer
        Dim ctlSpecialChars As System.Web.UI.WebControls.TextBox
        Dim lit891 As System.Web.UI.LiteralControl
        Dim ctlIncludeBrackets As System.Web.UI.WebControls.CheckBox
        Dim lit892 As System.Web.UI.LiteralControl
        Dim ctlBracketChars As System.Web.UI.WebControls.TextBox
        Dim lit893 As System.Web.UI.LiteralControl
        Dim ctlPGNumberOfWords As System.Web.UI.WebControls.TextBox
        Dim lit894 As System.Web.UI.LiteralControl
        Dim ctlPGMaximumWordLength As System.Web.UI.WebControls.TextBox
        Dim lit895, lit13 As System.Web.UI.LiteralControl
        Dim ctlPGPrefixAppendWords As System.Web.UI.WebControls.TextBox
        Dim lit896 As System.Web.UI.LiteralControl
        Dim ctlPGSeparateWordsWith As System.Web.UI.WebControls.TextBox
        Dim lit897 As System.Web.UI.LiteralControl
        Dim ctlPGExcludeChars As System.Web.UI.WebControls.TextBox
        Dim lit898 As System.Web.UI.LiteralControl
        Dim ctlPGGeneratePattern As System.Web.UI.WebControls.CheckBox
        Dim lit899 As System.Web.UI.LiteralControl
        Dim ctlPGPattern As System.Web.UI.WebControls.TextBox
        Dim lit900 As System.Web.UI.LiteralControl
        Dim ctlRadAjaxManager1 As Telerik.Web.UI.RadAjaxManager
        Dim ctlResetTaskCount As System.Web.UI.WebControls.TextBox
        Dim lit901 As System.Web.UI.LiteralControl
        Dim ctlOriginalTitle As System.Web.UI.WebControls.TextBox
        Dim lit902 As System.Web.UI.LiteralControl
        Dim ctlOriginalUserName As System.Web.UI.WebControls.TextBox
        Dim lit903 As System.Web.UI.LiteralControl
        Dim ctlOriginalDescription As System.Web.UI.WebControls.TextBox
        Dim lit904 As System.Web.UI.LiteralControl
        Dim ctlOriginalAccountTypeID As System.Web.UI.WebControls.TextBox
        Dim lit905, lit197 As System.Web.UI.LiteralControl
        Dim ctlOriginalNotes As System.Web.UI.WebControls.TextBox
        Dim lit906 As System.Web.UI.LiteralControl
        Dim ctlOriginalURL As System.Web.UI.WebControls.TextBox
        Dim lit907 As System.Web.UI.LiteralControl
        Dim ctlOriginalPassword As System.Web.UI.WebControls.TextBox
        Dim lit908 As System.Web.UI.LiteralControl
        Dim ctlOriginalExpiryDate As System.Web.UI.WebControls.TextBox
        Dim lit909 As System.Web.UI.LiteralControl
        Dim ctlOriginalAllowExport As System.Web.UI.WebControls.CheckBox
        Dim lit910 As System.Web.UI.LiteralControl
        Dim ctlMainPanel As Telerik.Web.UI.RadAjaxPanel
        Dim ctlOriginalPasswordResetEnabled As System.Web.UI.WebControls.CheckBox
        Dim lit911 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField1 As System.Web.UI.WebControls.TextBox
        Dim lit912 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField2 As System.Web.UI.WebControls.TextBox
        Dim lit913 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField3 As System.Web.UI.WebControls.TextBox
        Dim lit914 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField4 As System.Web.UI.WebControls.TextBox
        Dim lit915, lit869 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField5 As System.Web.UI.WebControls.TextBox
        Dim lit916 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField6 As System.Web.UI.WebControls.TextBox
        Dim lit917 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField7 As System.Web.UI.WebControls.TextBox
        Dim lit918 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField8 As System.Web.UI.WebControls.TextBox
        Dim lit919 As System.Web.UI.LiteralControl
        Dim ctlOriginalGenericField9 As System.Web.UI.WebControls.TextBox
        Dim lit920 As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = htmlForm
        parser.AddParsedSubObject(lit11)
        ctlRadScriptManager1 = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(ctlRadScriptManager1)
        lit12 = __BuildControl__control12()
        parser.AddParsedSubObject(lit12)
        ctlTimer1 = __BuildControlTimer1()
        parser.AddParsedSubObject(ctlTimer1)
        lit13 = __BuildControl__control13()
        parser.AddParsedSubObject(lit13)
        ctlRadAjaxManager1 = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ctlRadAjaxManager1)
        lit197 = __BuildControl__control197()
        parser.AddParsedSubObject(lit197)
        ctlMainPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(ctlMainPanel)
        lit869 = __BuildControl__control869()
        parser.AddParsedSubObject(lit869)
        ctlResetNotification = __BuildControlResetNotification()
        parser.AddParsedSubObject(ctlResetNotification)
        lit872 = __BuildControl__control872()
        parser.AddParsedSubObject(lit872)
        ctlViewPermissionsDiv = __BuildControlViewPermissionsDiv()
        parser.AddParsedSubObject(ctlViewPermissionsDiv)
        lit875 = __BuildControl__control875()
        parser.AddParsedSubObject(lit875)
        ctlSaveProgressImage = __BuildControlSaveProgressImage()
        parser.AddParsedSubObject(ctlSaveProgressImage)
        lit876 = __BuildControl__control876()
        parser.AddParsedSubObject(lit876)
        ctlSaveButton = __BuildControlSaveButton()
        parser.AddParsedSubObject(ctlSaveButton)
        lit878 = __BuildControl__control878()
        parser.AddParsedSubObject(lit878)
        ctlCancelButton = __BuildControlCancelButton()
        parser.AddParsedSubObject(ctlCancelButton)
        lit880 = __BuildControl__control880()
        parser.AddParsedSubObject(lit880)
        ctlPGIncludeAlphaSpecial = __BuildControlPG_IncludeAlphaSpecial()
        parser.AddParsedSubObject(ctlPGIncludeAlphaSpecial)
        lit881 = __BuildControl__control881()
        parser.AddParsedSubObject(lit881)
        ctlPGIncludeWordPhrases = __BuildControlPG_IncludeWordPhrases()
        parser.AddParsedSubObject(ctlPGIncludeWordPhrases)
        lit882 = __BuildControl__control882()
        parser.AddParsedSubObject(lit882)
        ctlMinLength = __BuildControlMinLength()
        parser.AddParsedSubObject(ctlMinLength)
        lit883 = __BuildControl__control883()
        parser.AddParsedSubObject(lit883)
        ctlMaxLength = __BuildControlMaxLength()
        parser.AddParsedSubObject(ctlMaxLength)
        lit884 = __BuildControl__control884()
        parser.AddParsedSubObject(lit884)
        ctlLowerCaseChars = __BuildControlLowerCaseChars()
        parser.AddParsedSubObject(ctlLowerCaseChars)
        lit885 = __BuildControl__control885()
        parser.AddParsedSubObject(lit885)
        ctlUpperCaseChars = __BuildControlUpperCaseChars()
        parser.AddParsedSubObject(ctlUpperCaseChars)
        lit886 = __BuildControl__control886()
        parser.AddParsedSubObject(lit886)
        ctlNumberChars = __BuildControlNumberChars()
        parser.AddParsedSubObject(ctlNumberChars)
        lit887 = __BuildControl__control887()
        parser.AddParsedSubObject(lit887)
        ctlIncludeHigherAlphaRatio = __BuildControlIncludeHigherAlphaRatio()
        parser.AddParsedSubObject(ctlIncludeHigherAlphaRatio)
        lit888 = __BuildControl__control888()
        parser.AddParsedSubObject(lit888)
        ctlIncludeAmbiguousChars = __BuildControlIncludeAmbiguousChars()
        parser.AddParsedSubObject(ctlIncludeAmbiguousChars)
        lit889 = __BuildControl__control889()
        parser.AddParsedSubObject(lit889)
        ctlIncludeSpecialChars = __BuildControlIncludeSpecialChars()
        parser.AddParsedSubObject(ctlIncludeSpecialChars)
        lit890 = __BuildControl__control890()
        parser.AddParsedSubObject(lit890)
        ctlSpecialChars = __BuildControlSpecialChars()
        parser.AddParsedSubObject(ctlSpecialChars)
        lit891 = __BuildControl__control891()
        parser.AddParsedSubObject(lit891)
        ctlIncludeBrackets = __BuildControlIncludeBrackets()
        parser.AddParsedSubObject(ctlIncludeBrackets)
        lit892 = __BuildControl__control892()
        parser.AddParsedSubObject(lit892)
        ctlBracketChars = __BuildControlBracketChars()
        parser.AddParsedSubObject(ctlBracketChars)
        lit893 = __BuildControl__control893()
        parser.AddParsedSubObject(lit893)
        ctlPGNumberOfWords = __BuildControlPG_NumberOfWords()
        parser.AddParsedSubObject(ctlPGNumberOfWords)
        lit894 = __BuildControl__control894()
        parser.AddParsedSubObject(lit894)
        ctlPGMaximumWordLength = __BuildControlPG_MaximumWordLength()
        parser.AddParsedSubObject(ctlPGMaximumWordLength)
        lit895 = __BuildControl__control895()
        parser.AddParsedSubObject(lit895)
        ctlPGPrefixAppendWords = __BuildControlPG_PrefixAppendWords()
        parser.AddParsedSubObject(ctlPGPrefixAppendWords)
        lit896 = __BuildControl__control896()
        parser.AddParsedSubObject(lit896)
        ctlPGSeparateWordsWith = __BuildControlPG_SeparateWordsWith()
        parser.AddParsedSubObject(ctlPGSeparateWordsWith)
        lit897 = __BuildControl__control897()
        parser.AddParsedSubObject(lit897)
        ctlPGExcludeChars = __BuildControlPG_ExcludeChars()
        parser.AddParsedSubObject(ctlPGExcludeChars)
        lit898 = __BuildControl__control898()
        parser.AddParsedSubObject(lit898)
        ctlPGGeneratePattern = __BuildControlPG_GeneratePattern()
        parser.AddParsedSubObject(ctlPGGeneratePattern)
        lit899 = __BuildControl__control899()
        parser.AddParsedSubObject(lit899)
        ctlPGPattern = __BuildControlPG_Pattern()
        parser.AddParsedSubObject(ctlPGPattern)
        lit900 = __BuildControl__control900()
        parser.AddParsedSubObject(lit900)
        ctlResetTaskCount = __BuildControlResetTaskCount()
        parser.AddParsedSubObject(ctlResetTaskCount)
        lit901 = __BuildControl__control901()
        parser.AddParsedSubObject(lit901)
        ctlOriginalTitle = __BuildControlOriginalTitle()
        parser.AddParsedSubObject(ctlOriginalTitle)
        lit902 = __BuildControl__control902()
        parser.AddParsedSubObject(lit902)
        ctlOriginalUserName = __BuildControlOriginalUserName()
        parser.AddParsedSubObject(ctlOriginalUserName)
        lit903 = __BuildControl__control903()
        parser.AddParsedSubObject(lit903)
        ctlOriginalDescription = __BuildControlOriginalDescription()
        parser.AddParsedSubObject(ctlOriginalDescription)
        lit904 = __BuildControl__control904()
        parser.AddParsedSubObject(lit904)
        ctlOriginalAccountTypeID = __BuildControlOriginalAccountTypeID()
        parser.AddParsedSubObject(ctlOriginalAccountTypeID)
        lit905 = __BuildControl__control905()
        parser.AddParsedSubObject(lit905)
        ctlOriginalNotes = __BuildControlOriginalNotes()
        parser.AddParsedSubObject(ctlOriginalNotes)
        lit906 = __BuildControl__control906()
        parser.AddParsedSubObject(lit906)
        ctlOriginalURL = __BuildControlOriginalURL()
        parser.AddParsedSubObject(ctlOriginalURL)
        lit907 = __BuildControl__control907()
        parser.AddParsedSubObject(lit907)
        ctlOriginalPassword = __BuildControlOriginalPassword()
        parser.AddParsedSubObject(ctlOriginalPassword)
        lit908 = __BuildControl__control908()
        parser.AddParsedSubObject(lit908)
        ctlOriginalExpiryDate = __BuildControlOriginalExpiryDate()
        parser.AddParsedSubObject(ctlOriginalExpiryDate)
        lit909 = __BuildControl__control909()
        parser.AddParsedSubObject(lit909)
        ctlOriginalAllowExport = __BuildControlOriginalAllowExport()
        parser.AddParsedSubObject(ctlOriginalAllowExport)
        lit910 = __BuildControl__control910()
        parser.AddParsedSubObject(lit910)
        ctlOriginalPasswordResetEnabled = __BuildControlOriginalPasswordResetEnabled()
        parser.AddParsedSubObject(ctlOriginalPasswordResetEnabled)
        lit911 = __BuildControl__control911()
        parser.AddParsedSubObject(lit911)
        ctlOriginalGenericField1 = __BuildControlOriginalGenericField1()
        parser.AddParsedSubObject(ctlOriginalGenericField1)
        lit912 = __BuildControl__control912()
        parser.AddParsedSubObject(lit912)
        ctlOriginalGenericField2 = __BuildControlOriginalGenericField2()
        parser.AddParsedSubObject(ctlOriginalGenericField2)
        lit913 = __BuildControl__control913()
        parser.AddParsedSubObject(lit913)
        ctlOriginalGenericField3 = __BuildControlOriginalGenericField3()
        parser.AddParsedSubObject(ctlOriginalGenericField3)
        lit914 = __BuildControl__control914()
        parser.AddParsedSubObject(lit914)
        ctlOriginalGenericField4 = __BuildControlOriginalGenericField4()
        parser.AddParsedSubObject(ctlOriginalGenericField4)
        lit915 = __BuildControl__control915()
        parser.AddParsedSubObject(lit915)
        ctlOriginalGenericField5 = __BuildControlOriginalGenericField5()
        parser.AddParsedSubObject(ctlOriginalGenericField5)
        lit916 = __BuildControl__control916()
        parser.AddParsedSubObject(lit916)
        ctlOriginalGenericField6 = __BuildControlOriginalGenericField6()
        parser.AddParsedSubObject(ctlOriginalGenericField6)
        lit917 = __BuildControl__control917()
        parser.AddParsedSubObject(lit917)
        ctlOriginalGenericField7 = __BuildControlOriginalGenericField7()
        parser.AddParsedSubObject(ctlOriginalGenericField7)
        lit918 = __BuildControl__control918()
        parser.AddParsedSubObject(lit918)
        ctlOriginalGenericField8 = __BuildControlOriginalGenericField8()
        parser.AddParsedSubObject(ctlOriginalGenericField8)
        lit919 = __BuildControl__control919()
        parser.AddParsedSubObject(lit919)
        ctlOriginalGenericField9 = __BuildControlOriginalGenericField9()
        parser.AddParsedSubObject(ctlOriginalGenericField9)
        lit920 = __BuildControl__control920()
        parser.AddParsedSubObject(lit920)
        ctlOriginalGenericField10 = __BuildControlOriginalGenericField10()
        parser.AddParsedSubObject(ctlOriginalGenericField10)
        lit921 = __BuildControl__control921()
        parser.AddParsedSubObject(lit921)
        ctlBottomPositionDivx = __BuildControlbottomPositionDivx()
        parser.AddParsedSubObject(ctlBottomPositionDivx)
        lit922 = __BuildControl__control922()
        parser.AddParsedSubObject(lit922)
        ctlBadPasswords = __BuildControlBadPasswords()
        parser.AddParsedSubObject(ctlBadPasswords)
        lit923 = __BuildControl__control923()
        parser.AddParsedSubObject(lit923)
        ctlBadPasswordFound = __BuildControlBadPasswordFound()
        parser.AddParsedSubObject(ctlBadPasswordFound)
        lit924 = __BuildControl__control924()
        parser.AddParsedSubObject(lit924)
        ctlLinkID = __BuildControlLinkID()
        parser.AddParsedSubObject(ctlLinkID)
        lit925 = __BuildControl__control925()
        parser.AddParsedSubObject(lit925)
        ctlPasswordVisible = __BuildControlPasswordVisible()
        parser.AddParsedSubObject(ctlPasswordVisible)
        lit926 = __BuildControl__control926()
        parser.AddParsedSubObject(lit926)
        ctlUserNameVisible = __BuildControlUserNameVisible()
        parser.AddParsedSubObject(ctlUserNameVisible)
        lit927 = __BuildControl__control927()
        parser.AddParsedSubObject(lit927)
        ctlPasswordStrengthVisible = __BuildControlPasswordStrengthVisible()
        parser.AddParsedSubObject(ctlPasswordStrengthVisible)
        lit928 = __BuildControl__control928()
        parser.AddParsedSubObject(lit928)
        ctlGenericField1Visible = __BuildControlGenericField1_Visible()
        parser.AddParsedSubObject(ctlGenericField1Visible)
        lit929 = __BuildControl__control929()
        parser.AddParsedSubObject(lit929)
        ctlGenericField2Visible = __BuildControlGenericField2_Visible()
        parser.AddParsedSubObject(ctlGenericField2Visible)
        lit930 = __BuildControl__control930()
        parser.AddParsedSubObject(lit930)
        ctlGenericField3Visible = __BuildControlGenericField3_Visible()
        parser.AddParsedSubObject(ctlGenericField3Visible)
        lit931 = __BuildControl__control931()
        parser.AddParsedSubObject(lit931)
        ctlGenericField4Visible = __BuildControlGenericField4_Visible()
        parser.AddParsedSubObject(ctlGenericField4Visible)
        lit932 = __BuildControl__control932()
        parser.AddParsedSubObject(lit932)
        ctlGenericField5Visible = __BuildControlGenericField5_Visible()
        parser.AddParsedSubObject(ctlGenericField5Visible)
        lit933 = __BuildControl__control933()
        parser.AddParsedSubObject(lit933)
        ctlGenericField6Visible = __BuildControlGenericField6_Visible()
        parser.AddParsedSubObject(ctlGenericField6Visible)
        lit934 = __BuildControl__control934()
        parser.AddParsedSubObject(lit934)
        ctlGenericField7Visible = __BuildControlGenericField7_Visible()
        parser.AddParsedSubObject(ctlGenericField7Visible)
        lit935 = __BuildControl__control935()
        parser.AddParsedSubObject(lit935)
        ctlGenericField8Visible = __BuildControlGenericField8_Visible()
        parser.AddParsedSubObject(ctlGenericField8Visible)
        lit936 = __BuildControl__control936()
        parser.AddParsedSubObject(lit936)
        ctlGenericField9Visible = __BuildControlGenericField9_Visible()
        parser.AddParsedSubObject(ctlGenericField9Visible)
        lit937 = __BuildControl__control937()
        parser.AddParsedSubObject(lit937)
        ctlGenericField10Visible = __BuildControlGenericField10_Visible()
        parser.AddParsedSubObject(ctlGenericField10Visible)
        lit938 = __BuildControl__control938()
        parser.AddParsedSubObject(lit938)
        ctlGenericField1FieldType = __BuildControlGenericField1FieldType()
        parser.AddParsedSubObject(ctlGenericField1FieldType)
        lit939 = __BuildControl__control939()
        parser.AddParsedSubObject(lit939)
        ctlGenericField2FieldType = __BuildControlGenericField2FieldType()
        parser.AddParsedSubObject(ctlGenericField2FieldType)
        lit940 = __BuildControl__control940()
        parser.AddParsedSubObject(lit940)
        ctlGenericField3FieldType = __BuildControlGenericField3FieldType()
        parser.AddParsedSubObject(ctlGenericField3FieldType)
        lit941 = __BuildControl__control941()
        parser.AddParsedSubObject(lit941)
        ctlGenericField4FieldType = __BuildControlGenericField4FieldType()
        parser.AddParsedSubObject(ctlGenericField4FieldType)
        lit942 = __BuildControl__control942()
        parser.AddParsedSubObject(lit942)
        ctlGenericField5FieldType = __BuildControlGenericField5FieldType()
        parser.AddParsedSubObject(ctlGenericField5FieldType)
        lit943 = __BuildControl__control943()
        parser.AddParsedSubObject(lit943)
        ctlGenericField6FieldType = __BuildControlGenericField6FieldType()
        parser.AddParsedSubObject(ctlGenericField6FieldType)
        lit944 = __BuildControl__control944()
        parser.AddParsedSubObject(lit944)
        ctlGenericField7FieldType = __BuildControlGenericField7FieldType()
        parser.AddParsedSubObject(ctlGenericField7FieldType)
        lit945 = __BuildControl__control945()
        parser.AddParsedSubObject(lit945)
        ctlGenericField8FieldType = __BuildControlGenericField8FieldType()
        parser.AddParsedSubObject(ctlGenericField8FieldType)
        lit946 = __BuildControl__control946()
        parser.AddParsedSubObject(lit946)
        ctlGenericField9FieldType = __BuildControlGenericField9FieldType()
        parser.AddParsedSubObject(ctlGenericField9FieldType)
        lit947 = __BuildControl__control947()
        parser.AddParsedSubObject(lit947)
        ctlGenericField10FieldType = __BuildControlGenericField10FieldType()
        parser.AddParsedSubObject(ctlGenericField10FieldType)
        lit948 = __BuildControl__control948()
        parser.AddParsedSubObject(lit948)
        ctlGenericField1PasswordGeneratorID = __BuildControlGenericField1PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField1PasswordGeneratorID)
        lit949 = __BuildControl__control949()
        parser.AddParsedSubObject(lit949)
        ctlGenericField2PasswordGeneratorID = __BuildControlGenericField2PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField2PasswordGeneratorID)
        lit950 = __BuildControl__control950()
        parser.AddParsedSubObject(lit950)
        ctlGenericField3PasswordGeneratorID = __BuildControlGenericField3PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField3PasswordGeneratorID)
        lit951 = __BuildControl__control951()
        parser.AddParsedSubObject(lit951)
        ctlGenericField4PasswordGeneratorID = __BuildControlGenericField4PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField4PasswordGeneratorID)
        lit952 = __BuildControl__control952()
        parser.AddParsedSubObject(lit952)
        ctlGenericField5PasswordGeneratorID = __BuildControlGenericField5PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField5PasswordGeneratorID)
        lit953 = __BuildControl__control953()
        parser.AddParsedSubObject(lit953)
        ctlGenericField6PasswordGeneratorID = __BuildControlGenericField6PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField6PasswordGeneratorID)
        lit954 = __BuildControl__control954()
        parser.AddParsedSubObject(lit954)
        ctlGenericField7PasswordGeneratorID = __BuildControlGenericField7PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField7PasswordGeneratorID)
        lit955 = __BuildControl__control955()
        parser.AddParsedSubObject(lit955)
        ctlGenericField8PasswordGeneratorID = __BuildControlGenericField8PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField8PasswordGeneratorID)
        lit956 = __BuildControl__control956()
        parser.AddParsedSubObject(lit956)
        ctlGenericField9PasswordGeneratorID = __BuildControlGenericField9PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField9PasswordGeneratorID)
        lit957 = __BuildControl__control957()
        parser.AddParsedSubObject(lit957)
        ctlGenericField10PasswordGeneratorID = __BuildControlGenericField10PasswordGeneratorID()
        parser.AddParsedSubObject(ctlGenericField10PasswordGeneratorID)
        lit958 = __BuildControl__control958()
        parser.AddParsedSubObject(lit958)
        ctlOriginalWebUserID = __BuildControlOriginalWebUser_ID()
        parser.AddParsedSubObject(ctlOriginalWebUserID)
        lit959 = __BuildControl__control959()
        parser.AddParsedSubObject(lit959)
        ctlOriginalWebPasswordID = __BuildControlOriginalWebPassword_ID()
        parser.AddParsedSubObject(ctlOriginalWebPasswordID)
        lit960 = __BuildControl__control960()
        parser.AddParsedSubObject(lit960)
        ctlPrivilegedAccountID = __BuildControlPrivilegedAccountID()
        parser.AddParsedSubObject(ctlPrivilegedAccountID)
        lit961 = __BuildControl__control961()
        parser.AddParsedSubObject(lit961)
        ctlUserHasPermissionsToPrivilegedAccountCredential = __BuildControlUserHasPermissionsToPrivilegedAccountCredential()
        parser.AddParsedSubObject(ctlUserHasPermissionsToPrivilegedAccountCredential)
        lit962 = __BuildControl__control962()
        parser.AddParsedSubObject(lit962)
        ctlPermalink = __BuildControlPermalink()
        parser.AddParsedSubObject(ctlPermalink)
        lit963 = __BuildControl__control963()
        parser.AddParsedSubObject(lit963)
        ctlIE11PasswordFieldFix = __BuildControlIE11PasswordFieldFix()
        parser.AddParsedSubObject(ctlIE11PasswordFieldFix)
        lit964 = __BuildControl__control964()
        parser.AddParsedSubObject(lit964)
        ctlTitleRequiredFieldValidator = __BuildControlTitle_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlTitleRequiredFieldValidator)
        lit965 = __BuildControl__control965()
        parser.AddParsedSubObject(lit965)
        ctlUserNameRequiredFieldValidator = __BuildControlUserName_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlUserNameRequiredFieldValidator)
        lit966 = __BuildControl__control966()
        parser.AddParsedSubObject(lit966)
        ctlDescriptionRequiredFieldValidator = __BuildControlDescription_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlDescriptionRequiredFieldValidator)
        lit967 = __BuildControl__control967()
        parser.AddParsedSubObject(lit967)
        ctlGenericField1RequiredFieldValidator = __BuildControlGenericField1_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField1RequiredFieldValidator)
        lit968 = __BuildControl__control968()
        parser.AddParsedSubObject(lit968)
        ctlGenericField2RequiredFieldValidator = __BuildControlGenericField2_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField2RequiredFieldValidator)
        lit969 = __BuildControl__control969()
        parser.AddParsedSubObject(lit969)
        ctlGenericField3RequiredFieldValidator = __BuildControlGenericField3_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField3RequiredFieldValidator)
        lit970 = __BuildControl__control970()
        parser.AddParsedSubObject(lit970)
        ctlGenericField4RequiredFieldValidator = __BuildControlGenericField4_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField4RequiredFieldValidator)
        lit971 = __BuildControl__control971()
        parser.AddParsedSubObject(lit971)
        ctlGenericField5RequiredFieldValidator = __BuildControlGenericField5_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField5RequiredFieldValidator)
        lit972 = __BuildControl__control972()
        parser.AddParsedSubObject(lit972)
        ctlGenericField6RequiredFieldValidator = __BuildControlGenericField6_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField6RequiredFieldValidator)
        lit973 = __BuildControl__control973()
        parser.AddParsedSubObject(lit973)
        ctlGenericField7RequiredFieldValidator = __BuildControlGenericField7_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField7RequiredFieldValidator)
        lit974 = __BuildControl__control974()
        parser.AddParsedSubObject(lit974)
        ctlGenericField8RequiredFieldValidator = __BuildControlGenericField8_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField8RequiredFieldValidator)
        lit975 = __BuildControl__control975()
        parser.AddParsedSubObject(lit975)
        ctlGenericField9RequiredFieldValidator = __BuildControlGenericField9_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField9RequiredFieldValidator)
        lit976 = __BuildControl__control976()
        parser.AddParsedSubObject(lit976)
        ctlGenericField10RequiredFieldValidator = __BuildControlGenericField10_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlGenericField10RequiredFieldValidator)
        lit977 = __BuildControl__control977()
        parser.AddParsedSubObject(lit977)
        ctlAccountTypeRequiredFieldValidator = __BuildControlAccountType_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlAccountTypeRequiredFieldValidator)
        lit978 = __BuildControl__control978()
        parser.AddParsedSubObject(lit978)
        ctlURLRequiredFieldValidator = __BuildControlURL_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlURLRequiredFieldValidator)
        lit979 = __BuildControl__control979()
        parser.AddParsedSubObject(lit979)
        ctlPasswordRequiredFieldValidator = __BuildControlPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlPasswordRequiredFieldValidator)
        lit980 = __BuildControl__control980()
        parser.AddParsedSubObject(lit980)
        ctlConfirmPasswordRequiredFieldValidator = __BuildControlConfirmPassword_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlConfirmPasswordRequiredFieldValidator)
        lit981 = __BuildControl__control981()
        parser.AddParsedSubObject(lit981)
        ctlExpiryDateRequiredFieldValidator = __BuildControlExpiryDate_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlExpiryDateRequiredFieldValidator)
        lit982 = __BuildControl__control982()
        parser.AddParsedSubObject(lit982)
        ctlNotesRequiredFieldValidator = __BuildControlNotes_RequiredFieldValidator()
        parser.AddParsedSubObject(ctlNotesRequiredFieldValidator)
        lit983 = __BuildControl__control983()
        parser.AddParsedSubObject(lit983)
        ctlCompareValidator1 = __BuildControlCompareValidator1()
        parser.AddParsedSubObject(ctlCompareValidator1)
        lit984 = __BuildControl__control984()
        parser.AddParsedSubObject(lit984)
        ctlRegularExpressionValidator1 = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(ctlRegularExpressionValidator1)
        lit985 = __BuildControl__control985()
        parser.AddParsedSubObject(lit985)
        ctlValidationSummary1 = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(ctlValidationSummary1)
        lit986 = __BuildControl__control986()
        parser.AddParsedSubObject(lit986)
        ctlHiddenPasswordField = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(ctlHiddenPasswordField)
        lit987 = __BuildControl__control987()
        parser.AddParsedSubObject(lit987)
        ctlHidingClass = __BuildControlhidingClass()
        parser.AddParsedSubObject(ctlHidingClass)
        lit988 = __BuildControl__control988()
        parser.AddParsedSubObject(lit988)
        ctlSaveButton2 = __BuildControlSaveButton2()
        parser.AddParsedSubObject(ctlSaveButton2)
        lit989 = __BuildControl__control989()
        parser.AddParsedSubObject(lit989)
        ctlAddAuditLink = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(ctlAddAuditLink)
        lit990 = __BuildControl__control990()
        parser.AddParsedSubObject(lit990)
        ctlStartTimerButton = __BuildControlStartTimerButton()
        parser.AddParsedSubObject(ctlStartTimerButton)
        lit991 = __BuildControl__control991()
        parser.AddParsedSubObject(lit991)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = htmlForm
        traceData(1) = Nothing
        traceData(2) = 45252
        traceData(3) = 143384
        traceData(4) = False
        __PageInspector_SetTraceData(traceData)
        Return htmlForm
    End Function

    ' Creates a control of the tree, gives it its ID and sets the code-behind field to it.
    Private Shared Function __Ctl(Of T As {Control, New})(ByRef field As T, id As String) As T
        field = New T()
        field.ID = id
        Return field
    End Function

    ' A validator of the page's one group, reported in ValidationSummary1 only.
    Private Shared Function __Validator(Of T As {BaseValidator, New})(ByRef field As T, id As String, target As String, message As String) As T
        __Ctl(field, id).ControlToValidate = target
        field.ErrorMessage = message
        field.Display = ValidatorDisplay.None
        field.ValidationGroup = "EditPassword"
        Return field
    End Function

    ' Adds a labelled field of MainPanel.
    Private Shared Function __Field(Of T As Control)(panel As Control, label As String, control As T) As T
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(New LiteralControl("<p><label for=""" & control.ID & """>" & label & "</label> "))
        parser.AddParsedSubObject(control)
        parser.AddParsedSubObject(New LiteralControl("</p>" & vbLf))
        Return control
    End Function

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Dim parser As IParserAccessor = Me
        parser.AddParsedSubObject(New LiteralControl("<!DOCTYPE html>" & vbLf & "<html><head><title>Edit password</title></head><body>" & vbLf))
        parser.AddParsedSubObject(__BuildControlform1())
        parser.AddParsedSubObject(New LiteralControl(vbLf & "</body></html>" & vbLf))
    End Sub

    ' Serves the Page Inspector of the IDE, a host that is absent here: there is nothing to record.
    Private Sub __PageInspector_SetTraceData(traceData As Object())
    End Sub

    Private Function __BuildControl__control11() As LiteralControl
        Return New LiteralControl("<h1>Password entry</h1>")
    End Function

    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Return __Ctl(RadScriptManager1, "RadScriptManager1")
    End Function

    Private Function __BuildControl__control12() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlTimer1() As Timer
        __Ctl(Timer1, "Timer1").Enabled = False
        Timer1.Interval = 5000
        Return Timer1
    End Function

    Private Function __BuildControl__control13() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Return __Ctl(RadAjaxManager1, "RadAjaxManager1")
    End Function

    Private Function __BuildControl__control197() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim parser As IParserAccessor = __Ctl(MainPanel, "MainPanel")
        parser.AddParsedSubObject(__Ctl(Message, "Message"))
        Message.EnableViewState = False
        __Field(MainPanel, "Title", __Ctl(Title, "Title"))
        __Field(MainPanel, "User name", __Ctl(UserName, "UserName"))
        __Field(MainPanel, "Description", __Ctl(Description, "Description"))
        __Field(MainPanel, "Account type", __Ctl(AccountType, "AccountType"))
        __Field(MainPanel, "URL", __Ctl(URL, "URL"))
        __Field(MainPanel, "Password", __Ctl(Password, "Password")).TextMode = TextBoxMode.Password
        __Field(MainPanel, "Confirm password", __Ctl(ConfirmPassword, "ConfirmPassword")).TextMode = TextBoxMode.Password
        __Field(MainPanel, "Expiry date", __Ctl(ExpiryDate, "ExpiryDate"))
        __Field(MainPanel, "Notes", __Ctl(Notes, "Notes")).TextMode = TextBoxMode.MultiLine
        __Field(MainPanel, "Field 1", __Ctl(GenericField1, "GenericField1"))
        __Field(MainPanel, "Field 2", __Ctl(GenericField2, "GenericField2"))
        __Field(MainPanel, "Field 3", __Ctl(GenericField3, "GenericField3"))
        __Field(MainPanel, "Field 4", __Ctl(GenericField4, "GenericField4"))
        __Field(MainPanel, "Field 5", __Ctl(GenericField5, "GenericField5"))
        __Field(MainPanel, "Field 6", __Ctl(GenericField6, "GenericField6"))
        __Field(MainPanel, "Field 7", __Ctl(GenericField7, "GenericField7"))
        __Field(MainPanel, "Field 8", __Ctl(GenericField8, "GenericField8"))
        __Field(MainPanel, "Field 9", __Ctl(GenericField9, "GenericField9"))
        __Field(MainPanel, "Field 10", __Ctl(GenericField10, "GenericField10"))
        __Field(MainPanel, "Allow export", __Ctl(AllowExport, "AllowExport"))
        __Field(MainPanel, "Password reset enabled", __Ctl(PasswordResetEnabled, "PasswordResetEnabled"))
        Return MainPanel
    End Function

    Private Function __BuildControl__control869() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlResetNotification() As HtmlGenericControl
        ResetNotification = New HtmlGenericControl("div")
        ResetNotification.ID = "ResetNotification"
        ResetNotification.InnerText = "Password reset tasks are pending for this entry."
        ResetNotification.Visible = False
        Return ResetNotification
    End Function

    Private Function __BuildControl__control872() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlViewPermissionsDiv() As HtmlGenericControl
        ViewPermissionsDiv = New HtmlGenericControl("div")
        ViewPermissionsDiv.ID = "ViewPermissionsDiv"
        Return ViewPermissionsDiv
    End Function

    Private Function __BuildControl__control875() As LiteralControl
        Return New LiteralControl("<p>")
    End Function

    Private Function __BuildControlSaveProgressImage() As Image
        __Ctl(SaveProgressImage, "SaveProgressImage").AlternateText = "Saving"
        SaveProgressImage.Style("display") = "none"
        Return SaveProgressImage
    End Function

    Private Function __BuildControl__control876() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlSaveButton() As LinkButton
        __Ctl(SaveButton, "SaveButton").Text = "Save"
        SaveButton.ValidationGroup = "EditPassword"
        Return SaveButton
    End Function

    Private Function __BuildControl__control878() As LiteralControl
        Return New LiteralControl(" ")
    End Function

    Private Function __BuildControlCancelButton() As LinkButton
        __Ctl(CancelButton, "CancelButton").Text = "Cancel"
        Return CancelButton
    End Function

    Private Function __BuildControl__control880() As LiteralControl
        Return New LiteralControl("</p>" & vbLf & "<div style=""display:none"">")
    End Function

    Private Function __BuildControlPG_IncludeAlphaSpecial() As CheckBox
        Return __Ctl(PG_IncludeAlphaSpecial, "PG_IncludeAlphaSpecial")
    End Function

    Private Function __BuildControl__control881() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_IncludeWordPhrases() As CheckBox
        Return __Ctl(PG_IncludeWordPhrases, "PG_IncludeWordPhrases")
    End Function

    Private Function __BuildControl__control882() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlMinLength() As TextBox
        Return __Ctl(MinLength, "MinLength")
    End Function

    Private Function __BuildControl__control883() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlMaxLength() As TextBox
        Return __Ctl(MaxLength, "MaxLength")
    End Function

    Private Function __BuildControl__control884() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlLowerCaseChars() As CheckBox
        Return __Ctl(LowerCaseChars, "LowerCaseChars")
    End Function

    Private Function __BuildControl__control885() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlUpperCaseChars() As CheckBox
        Return __Ctl(UpperCaseChars, "UpperCaseChars")
    End Function

    Private Function __BuildControl__control886() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlNumberChars() As CheckBox
        Return __Ctl(NumberChars, "NumberChars")
    End Function

    Private Function __BuildControl__control887() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlIncludeHigherAlphaRatio() As CheckBox
        Return __Ctl(IncludeHigherAlphaRatio, "IncludeHigherAlphaRatio")
    End Function

    Private Function __BuildControl__control888() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlIncludeAmbiguousChars() As CheckBox
        Return __Ctl(IncludeAmbiguousChars, "IncludeAmbiguousChars")
    End Function

    Private Function __BuildControl__control889() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlIncludeSpecialChars() As CheckBox
        Return __Ctl(IncludeSpecialChars, "IncludeSpecialChars")
    End Function

    Private Function __BuildControl__control890() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlSpecialChars() As TextBox
        Return __Ctl(SpecialChars, "SpecialChars")
    End Function

    Private Function __BuildControl__control891() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlIncludeBrackets() As CheckBox
        Return __Ctl(IncludeBrackets, "IncludeBrackets")
    End Function

    Private Function __BuildControl__control892() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlBracketChars() As TextBox
        Return __Ctl(BracketChars, "BracketChars")
    End Function

    Private Function __BuildControl__control893() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_NumberOfWords() As TextBox
        Return __Ctl(PG_NumberOfWords, "PG_NumberOfWords")
    End Function

    Private Function __BuildControl__control894() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_MaximumWordLength() As TextBox
        Return __Ctl(PG_MaximumWordLength, "PG_MaximumWordLength")
    End Function

    Private Function __BuildControl__control895() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_PrefixAppendWords() As TextBox
        Return __Ctl(PG_PrefixAppendWords, "PG_PrefixAppendWords")
    End Function

    Private Function __BuildControl__control896() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_SeparateWordsWith() As TextBox
        Return __Ctl(PG_SeparateWordsWith, "PG_SeparateWordsWith")
    End Function

    Private Function __BuildControl__control897() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_ExcludeChars() As TextBox
        Return __Ctl(PG_ExcludeChars, "PG_ExcludeChars")
    End Function

    Private Function __BuildControl__control898() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_GeneratePattern() As CheckBox
        Return __Ctl(PG_GeneratePattern, "PG_GeneratePattern")
    End Function

    Private Function __BuildControl__control899() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPG_Pattern() As TextBox
        Return __Ctl(PG_Pattern, "PG_Pattern")
    End Function

    Private Function __BuildControl__control900() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlResetTaskCount() As TextBox
        Return __Ctl(ResetTaskCount, "ResetTaskCount")
    End Function

    Private Function __BuildControl__control901() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalTitle() As TextBox
        Return __Ctl(OriginalTitle, "OriginalTitle")
    End Function

    Private Function __BuildControl__control902() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalUserName() As TextBox
        Return __Ctl(OriginalUserName, "OriginalUserName")
    End Function

    Private Function __BuildControl__control903() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalDescription() As TextBox
        Return __Ctl(OriginalDescription, "OriginalDescription")
    End Function

    Private Function __BuildControl__control904() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalAccountTypeID() As TextBox
        Return __Ctl(OriginalAccountTypeID, "OriginalAccountTypeID")
    End Function

    Private Function __BuildControl__control905() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalNotes() As TextBox
        Return __Ctl(OriginalNotes, "OriginalNotes")
    End Function

    Private Function __BuildControl__control906() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalURL() As TextBox
        Return __Ctl(OriginalURL, "OriginalURL")
    End Function

    Private Function __BuildControl__control907() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalPassword() As TextBox
        Return __Ctl(OriginalPassword, "OriginalPassword")
    End Function

    Private Function __BuildControl__control908() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalExpiryDate() As TextBox
        Return __Ctl(OriginalExpiryDate, "OriginalExpiryDate")
    End Function

    Private Function __BuildControl__control909() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalAllowExport() As CheckBox
        Return __Ctl(OriginalAllowExport, "OriginalAllowExport")
    End Function

    Private Function __BuildControl__control910() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalPasswordResetEnabled() As CheckBox
        Return __Ctl(OriginalPasswordResetEnabled, "OriginalPasswordResetEnabled")
    End Function

    Private Function __BuildControl__control911() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField1() As TextBox
        Return __Ctl(OriginalGenericField1, "OriginalGenericField1")
    End Function

    Private Function __BuildControl__control912() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField2() As TextBox
        Return __Ctl(OriginalGenericField2, "OriginalGenericField2")
    End Function

    Private Function __BuildControl__control913() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField3() As TextBox
        Return __Ctl(OriginalGenericField3, "OriginalGenericField3")
    End Function

    Private Function __BuildControl__control914() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField4() As TextBox
        Return __Ctl(OriginalGenericField4, "OriginalGenericField4")
    End Function

    Private Function __BuildControl__control915() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField5() As TextBox
        Return __Ctl(OriginalGenericField5, "OriginalGenericField5")
    End Function

    Private Function __BuildControl__control916() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField6() As TextBox
        Return __Ctl(OriginalGenericField6, "OriginalGenericField6")
    End Function

    Private Function __BuildControl__control917() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField7() As TextBox
        Return __Ctl(OriginalGenericField7, "OriginalGenericField7")
    End Function

    Private Function __BuildControl__control918() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField8() As TextBox
        Return __Ctl(OriginalGenericField8, "OriginalGenericField8")
    End Function

    Private Function __BuildControl__control919() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField9() As TextBox
        Return __Ctl(OriginalGenericField9, "OriginalGenericField9")
    End Function

    Private Function __BuildControl__control920() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalGenericField10() As TextBox
        Return __Ctl(OriginalGenericField10, "OriginalGenericField10")
    End Function

    Private Function __BuildControl__control921() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlbottomPositionDivx() As HtmlInputHidden
        Return __Ctl(bottomPositionDivx, "bottomPositionDivx")
    End Function

    Private Function __BuildControl__control922() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlBadPasswords() As TextBox
        Return __Ctl(BadPasswords, "BadPasswords")
    End Function

    Private Function __BuildControl__control923() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlBadPasswordFound() As TextBox
        Return __Ctl(BadPasswordFound, "BadPasswordFound")
    End Function

    Private Function __BuildControl__control924() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlLinkID() As TextBox
        Return __Ctl(LinkID, "LinkID")
    End Function

    Private Function __BuildControl__control925() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPasswordVisible() As TextBox
        Return __Ctl(PasswordVisible, "PasswordVisible")
    End Function

    Private Function __BuildControl__control926() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlUserNameVisible() As TextBox
        Return __Ctl(UserNameVisible, "UserNameVisible")
    End Function

    Private Function __BuildControl__control927() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPasswordStrengthVisible() As TextBox
        Return __Ctl(PasswordStrengthVisible, "PasswordStrengthVisible")
    End Function

    Private Function __BuildControl__control928() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField1_Visible() As CheckBox
        Return __Ctl(GenericField1_Visible, "GenericField1_Visible")
    End Function

    Private Function __BuildControl__control929() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField2_Visible() As CheckBox
        Return __Ctl(GenericField2_Visible, "GenericField2_Visible")
    End Function

    Private Function __BuildControl__control930() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField3_Visible() As CheckBox
        Return __Ctl(GenericField3_Visible, "GenericField3_Visible")
    End Function

    Private Function __BuildControl__control931() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField4_Visible() As CheckBox
        Return __Ctl(GenericField4_Visible, "GenericField4_Visible")
    End Function

    Private Function __BuildControl__control932() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField5_Visible() As CheckBox
        Return __Ctl(GenericField5_Visible, "GenericField5_Visible")
    End Function

    Private Function __BuildControl__control933() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField6_Visible() As CheckBox
        Return __Ctl(GenericField6_Visible, "GenericField6_Visible")
    End Function

    Private Function __BuildControl__control934() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField7_Visible() As CheckBox
        Return __Ctl(GenericField7_Visible, "GenericField7_Visible")
    End Function

    Private Function __BuildControl__control935() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField8_Visible() As CheckBox
        Return __Ctl(GenericField8_Visible, "GenericField8_Visible")
    End Function

    Private Function __BuildControl__control936() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField9_Visible() As CheckBox
        Return __Ctl(GenericField9_Visible, "GenericField9_Visible")
    End Function

    Private Function __BuildControl__control937() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField10_Visible() As CheckBox
        Return __Ctl(GenericField10_Visible, "GenericField10_Visible")
    End Function

    Private Function __BuildControl__control938() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField1FieldType() As TextBox
        Return __Ctl(GenericField1FieldType, "GenericField1FieldType")
    End Function

    Private Function __BuildControl__control939() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField2FieldType() As TextBox
        Return __Ctl(GenericField2FieldType, "GenericField2FieldType")
    End Function

    Private Function __BuildControl__control940() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField3FieldType() As TextBox
        Return __Ctl(GenericField3FieldType, "GenericField3FieldType")
    End Function

    Private Function __BuildControl__control941() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField4FieldType() As TextBox
        Return __Ctl(GenericField4FieldType, "GenericField4FieldType")
    End Function

    Private Function __BuildControl__control942() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField5FieldType() As TextBox
        Return __Ctl(GenericField5FieldType, "GenericField5FieldType")
    End Function

    Private Function __BuildControl__control943() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField6FieldType() As TextBox
        Return __Ctl(GenericField6FieldType, "GenericField6FieldType")
    End Function

    Private Function __BuildControl__control944() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField7FieldType() As TextBox
        Return __Ctl(GenericField7FieldType, "GenericField7FieldType")
    End Function

    Private Function __BuildControl__control945() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField8FieldType() As TextBox
        Return __Ctl(GenericField8FieldType, "GenericField8FieldType")
    End Function

    Private Function __BuildControl__control946() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField9FieldType() As TextBox
        Return __Ctl(GenericField9FieldType, "GenericField9FieldType")
    End Function

    Private Function __BuildControl__control947() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField10FieldType() As TextBox
        Return __Ctl(GenericField10FieldType, "GenericField10FieldType")
    End Function

    Private Function __BuildControl__control948() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField1PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField1PasswordGeneratorID, "GenericField1PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control949() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField2PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField2PasswordGeneratorID, "GenericField2PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control950() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField3PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField3PasswordGeneratorID, "GenericField3PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control951() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField4PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField4PasswordGeneratorID, "GenericField4PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control952() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField5PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField5PasswordGeneratorID, "GenericField5PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control953() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField6PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField6PasswordGeneratorID, "GenericField6PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control954() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField7PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField7PasswordGeneratorID, "GenericField7PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control955() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField8PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField8PasswordGeneratorID, "GenericField8PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control956() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField9PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField9PasswordGeneratorID, "GenericField9PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control957() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField10PasswordGeneratorID() As TextBox
        Return __Ctl(GenericField10PasswordGeneratorID, "GenericField10PasswordGeneratorID")
    End Function

    Private Function __BuildControl__control958() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalWebUser_ID() As TextBox
        Return __Ctl(OriginalWebUser_ID, "OriginalWebUser_ID")
    End Function

    Private Function __BuildControl__control959() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlOriginalWebPassword_ID() As TextBox
        Return __Ctl(OriginalWebPassword_ID, "OriginalWebPassword_ID")
    End Function

    Private Function __BuildControl__control960() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPrivilegedAccountID() As TextBox
        Return __Ctl(PrivilegedAccountID, "PrivilegedAccountID")
    End Function

    Private Function __BuildControl__control961() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlUserHasPermissionsToPrivilegedAccountCredential() As TextBox
        Return __Ctl(UserHasPermissionsToPrivilegedAccountCredential, "UserHasPermissionsToPrivilegedAccountCredential")
    End Function

    Private Function __BuildControl__control962() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPermalink() As TextBox
        Return __Ctl(Permalink, "Permalink")
    End Function

    Private Function __BuildControl__control963() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlIE11PasswordFieldFix() As TextBox
        Return __Ctl(IE11PasswordFieldFix, "IE11PasswordFieldFix")
    End Function

    Private Function __BuildControl__control964() As LiteralControl
        Return New LiteralControl("</div>")
    End Function

    Private Function __BuildControlTitle_RequiredFieldValidator() As RequiredFieldValidator
        Return __Validator(Title_RequiredFieldValidator, "Title_RequiredFieldValidator", "Title", "Enter a title.")
    End Function

    Private Function __BuildControl__control965() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlUserName_RequiredFieldValidator() As RequiredFieldValidator
        Return __Validator(UserName_RequiredFieldValidator, "UserName_RequiredFieldValidator", "UserName", "Enter a user name.")
    End Function

    Private Function __BuildControl__control966() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlDescription_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(Description_RequiredFieldValidator, "Description_RequiredFieldValidator", "Description", "Enter a description.").Enabled = False
        Return Description_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control967() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField1_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField1_RequiredFieldValidator, "GenericField1_RequiredFieldValidator", "GenericField1", "Fill in field 1.").Enabled = False
        Return GenericField1_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control968() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField2_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField2_RequiredFieldValidator, "GenericField2_RequiredFieldValidator", "GenericField2", "Fill in field 2.").Enabled = False
        Return GenericField2_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control969() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField3_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField3_RequiredFieldValidator, "GenericField3_RequiredFieldValidator", "GenericField3", "Fill in field 3.").Enabled = False
        Return GenericField3_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control970() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField4_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField4_RequiredFieldValidator, "GenericField4_RequiredFieldValidator", "GenericField4", "Fill in field 4.").Enabled = False
        Return GenericField4_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control971() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField5_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField5_RequiredFieldValidator, "GenericField5_RequiredFieldValidator", "GenericField5", "Fill in field 5.").Enabled = False
        Return GenericField5_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control972() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField6_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField6_RequiredFieldValidator, "GenericField6_RequiredFieldValidator", "GenericField6", "Fill in field 6.").Enabled = False
        Return GenericField6_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control973() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField7_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField7_RequiredFieldValidator, "GenericField7_RequiredFieldValidator", "GenericField7", "Fill in field 7.").Enabled = False
        Return GenericField7_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control974() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField8_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField8_RequiredFieldValidator, "GenericField8_RequiredFieldValidator", "GenericField8", "Fill in field 8.").Enabled = False
        Return GenericField8_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control975() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField9_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField9_RequiredFieldValidator, "GenericField9_RequiredFieldValidator", "GenericField9", "Fill in field 9.").Enabled = False
        Return GenericField9_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control976() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlGenericField10_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(GenericField10_RequiredFieldValidator, "GenericField10_RequiredFieldValidator", "GenericField10", "Fill in field 10.").Enabled = False
        Return GenericField10_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control977() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlAccountType_RequiredFieldValidator() As CustomValidator
        __Validator(AccountType_RequiredFieldValidator, "AccountType_RequiredFieldValidator", "AccountType", "Choose an account type.").ValidateEmptyText = True
        Return AccountType_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control978() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlURL_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(URL_RequiredFieldValidator, "URL_RequiredFieldValidator", "URL", "Enter a URL.").Enabled = False
        Return URL_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control979() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlPassword_RequiredFieldValidator() As RequiredFieldValidator
        Return __Validator(Password_RequiredFieldValidator, "Password_RequiredFieldValidator", "Password", "Enter a password.")
    End Function

    Private Function __BuildControl__control980() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlConfirmPassword_RequiredFieldValidator() As RequiredFieldValidator
        Return __Validator(ConfirmPassword_RequiredFieldValidator, "ConfirmPassword_RequiredFieldValidator", "ConfirmPassword", "Confirm the password.")
    End Function

    Private Function __BuildControl__control981() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlExpiryDate_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(ExpiryDate_RequiredFieldValidator, "ExpiryDate_RequiredFieldValidator", "ExpiryDate", "Enter an expiry date.").Enabled = False
        Return ExpiryDate_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control982() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlNotes_RequiredFieldValidator() As RequiredFieldValidator
        __Validator(Notes_RequiredFieldValidator, "Notes_RequiredFieldValidator", "Notes", "Enter notes.").Enabled = False
        Return Notes_RequiredFieldValidator
    End Function

    Private Function __BuildControl__control983() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlCompareValidator1() As CompareValidator
        __Validator(CompareValidator1, "CompareValidator1", "ConfirmPassword", "The passwords do not match.").ControlToCompare = "Password"
        Return CompareValidator1
    End Function

    Private Function __BuildControl__control984() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        __Validator(RegularExpressionValidator1, "RegularExpressionValidator1", "URL", "Enter a URL that starts with http:// or https://.").ValidationExpression = "https?://\S+"
        Return RegularExpressionValidator1
    End Function

    Private Function __BuildControl__control985() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlValidationSummary1() As ValidationSummary
        __Ctl(ValidationSummary1, "ValidationSummary1").ValidationGroup = "EditPassword"
        Return ValidationSummary1
    End Function

    Private Function __BuildControl__control986() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Return __Ctl(hiddenPasswordField, "hiddenPasswordField")
    End Function

    Private Function __BuildControl__control987() As LiteralControl
        Return New LiteralControl(vbLf)
    End Function

    Private Function __BuildControlhidingClass() As HtmlInputHidden
        Return __Ctl(hidingClass, "hidingClass")
    End Function

    Private Function __BuildControl__control988() As LiteralControl
        Return New LiteralControl("<p>")
    End Function

    Private Function __BuildControlSaveButton2() As Button
        __Ctl(SaveButton2, "SaveButton2").Text = "Save"
        SaveButton2.ValidationGroup = "EditPassword"
        Return SaveButton2
    End Function

    Private Function __BuildControl__control989() As LiteralControl
        Return New LiteralControl(" ")
    End Function

    Private Function __BuildControlAddAuditLink() As LinkButton
        __Ctl(AddAuditLink, "AddAuditLink").Text = "Add audit entry"
        Return AddAuditLink
    End Function

    Private Function __BuildControl__control990() As LiteralControl
        Return New LiteralControl(" ")
    End Function

    Private Function __BuildControlStartTimerButton() As Button
        __Ctl(StartTimerButton, "StartTimerButton").Text = "Check reset tasks"
        Return StartTimerButton
    End Function

    Private Function __BuildControl__control991() As LiteralControl
        Return New LiteralControl("</p>")
    End Function
End Class
End Namespace
