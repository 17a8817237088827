' Controls of the voucher screen that screens written for a newer version of it read and set:
' the reference pictures and their links (CustomRefTR), the party's e-invoice address and category
' (PartySelection, PartyHead, NewPartyHead) and the KOT recall mark (KOTfrm). No save SQL of this
' form has columns for them (MSRefImage1..6 and MSRefImageURL1..6 of TransactionSingleTBL are not
' in its INSERT), so they hold the values for those screens, hidden.
Partial Class MainTransaction2

    ' Field initializers run in the constructor before its body calls InitializeComponent, so
    ' these controls exist as soon as the form object does: callers reach them through the
    ' default instance, also before the form is shown.
    Private ReadOnly MembersInitialized As Boolean = InitializeMembers()

    <System.Diagnostics.DebuggerStepThrough()>
    Private Function InitializeMembers() As Boolean
        Me.ReferPic1 = New System.Windows.Forms.PictureBox()
        Me.ReferPic2 = New System.Windows.Forms.PictureBox()
        Me.ReferPic3 = New System.Windows.Forms.PictureBox()
        Me.ReferPic4 = New System.Windows.Forms.PictureBox()
        Me.ReferPic5 = New System.Windows.Forms.PictureBox()
        Me.ReferPic6 = New System.Windows.Forms.PictureBox()
        Me.ReferPicLink1 = New System.Windows.Forms.Label()
        Me.ReferPicLink2 = New System.Windows.Forms.Label()
        Me.ReferPicLink3 = New System.Windows.Forms.Label()
        Me.ReferPicLink4 = New System.Windows.Forms.Label()
        Me.ReferPicLink5 = New System.Windows.Forms.Label()
        Me.ReferPicLink6 = New System.Windows.Forms.Label()
        Me.CRTxt = New System.Windows.Forms.TextBox()
        Me.StreetTXT = New System.Windows.Forms.TextBox()
        Me.BlockTXT = New System.Windows.Forms.TextBox()
        Me.BldgTXT = New System.Windows.Forms.TextBox()
        Me.FlatTXT = New System.Windows.Forms.TextBox()
        Me.CityTXT = New System.Windows.Forms.TextBox()
        Me.CountryCodeTXT = New System.Windows.Forms.TextBox()
        Me.CountryTxt = New System.Windows.Forms.TextBox()
        Me.PartyCategory = New System.Windows.Forms.TextBox()
        Me.KOTRecallTXT = New System.Windows.Forms.TextBox()
        '
        'ReferPic1
        '
        Me.ReferPic1.Name = "ReferPic1"
        Me.ReferPic1.Visible = False
        '
        'ReferPic2
        '
        Me.ReferPic2.Name = "ReferPic2"
        Me.ReferPic2.Visible = False
        '
        'ReferPic3
        '
        Me.ReferPic3.Name = "ReferPic3"
        Me.ReferPic3.Visible = False
        '
        'ReferPic4
        '
        Me.ReferPic4.Name = "ReferPic4"
        Me.ReferPic4.Visible = False
        '
        'ReferPic5
        '
        Me.ReferPic5.Name = "ReferPic5"
        Me.ReferPic5.Visible = False
        '
        'ReferPic6
        '
        Me.ReferPic6.Name = "ReferPic6"
        Me.ReferPic6.Visible = False
        '
        'ReferPicLink1
        '
        Me.ReferPicLink1.Name = "ReferPicLink1"
        Me.ReferPicLink1.Visible = False
        '
        'ReferPicLink2
        '
        Me.ReferPicLink2.Name = "ReferPicLink2"
        Me.ReferPicLink2.Visible = False
        '
        'ReferPicLink3
        '
        Me.ReferPicLink3.Name = "ReferPicLink3"
        Me.ReferPicLink3.Visible = False
        '
        'ReferPicLink4
        '
        Me.ReferPicLink4.Name = "ReferPicLink4"
        Me.ReferPicLink4.Visible = False
        '
        'ReferPicLink5
        '
        Me.ReferPicLink5.Name = "ReferPicLink5"
        Me.ReferPicLink5.Visible = False
        '
        'ReferPicLink6
        '
        Me.ReferPicLink6.Name = "ReferPicLink6"
        Me.ReferPicLink6.Visible = False
        '
        'CRTxt
        '
        Me.CRTxt.Name = "CRTxt"
        Me.CRTxt.Visible = False
        '
        'StreetTXT
        '
        Me.StreetTXT.Name = "StreetTXT"
        Me.StreetTXT.Visible = False
        '
        'BlockTXT
        '
        Me.BlockTXT.Name = "BlockTXT"
        Me.BlockTXT.Visible = False
        '
        'BldgTXT
        '
        Me.BldgTXT.Name = "BldgTXT"
        Me.BldgTXT.Visible = False
        '
        'FlatTXT
        '
        Me.FlatTXT.Name = "FlatTXT"
        Me.FlatTXT.Visible = False
        '
        'CityTXT
        '
        Me.CityTXT.Name = "CityTXT"
        Me.CityTXT.Visible = False
        '
        'CountryCodeTXT
        '
        Me.CountryCodeTXT.Name = "CountryCodeTXT"
        Me.CountryCodeTXT.Visible = False
        '
        'CountryTxt
        '
        Me.CountryTxt.Name = "CountryTxt"
        Me.CountryTxt.Visible = False
        '
        'PartyCategory
        '
        Me.PartyCategory.Name = "PartyCategory"
        Me.PartyCategory.Visible = False
        '
        'KOTRecallTXT
        '
        Me.KOTRecallTXT.Name = "KOTRecallTXT"
        Me.KOTRecallTXT.Visible = False
        '
        'MainTransaction2
        '
        Me.Controls.Add(Me.ReferPic1)
        Me.Controls.Add(Me.ReferPic2)
        Me.Controls.Add(Me.ReferPic3)
        Me.Controls.Add(Me.ReferPic4)
        Me.Controls.Add(Me.ReferPic5)
        Me.Controls.Add(Me.ReferPic6)
        Me.Controls.Add(Me.ReferPicLink1)
        Me.Controls.Add(Me.ReferPicLink2)
        Me.Controls.Add(Me.ReferPicLink3)
        Me.Controls.Add(Me.ReferPicLink4)
        Me.Controls.Add(Me.ReferPicLink5)
        Me.Controls.Add(Me.ReferPicLink6)
        Me.Controls.Add(Me.CRTxt)
        Me.Controls.Add(Me.StreetTXT)
        Me.Controls.Add(Me.BlockTXT)
        Me.Controls.Add(Me.BldgTXT)
        Me.Controls.Add(Me.FlatTXT)
        Me.Controls.Add(Me.CityTXT)
        Me.Controls.Add(Me.CountryCodeTXT)
        Me.Controls.Add(Me.CountryTxt)
        Me.Controls.Add(Me.PartyCategory)
        Me.Controls.Add(Me.KOTRecallTXT)
        Return True
    End Function
    Friend WithEvents ReferPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents ReferPicLink1 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink2 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink3 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink4 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink5 As System.Windows.Forms.Label
    Friend WithEvents ReferPicLink6 As System.Windows.Forms.Label
    Friend WithEvents CRTxt As System.Windows.Forms.TextBox
    Friend WithEvents StreetTXT As System.Windows.Forms.TextBox
    Friend WithEvents BlockTXT As System.Windows.Forms.TextBox
    Friend WithEvents BldgTXT As System.Windows.Forms.TextBox
    Friend WithEvents FlatTXT As System.Windows.Forms.TextBox
    Friend WithEvents CityTXT As System.Windows.Forms.TextBox
    Friend WithEvents CountryCodeTXT As System.Windows.Forms.TextBox
    Friend WithEvents CountryTxt As System.Windows.Forms.TextBox
    Friend WithEvents PartyCategory As System.Windows.Forms.TextBox
    Friend WithEvents KOTRecallTXT As System.Windows.Forms.TextBox
End Class
