Partial Class ImpContacts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFields()
        Dim BjcbjbfjLabel As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Bfj26elfnLabel As System.Windows.Forms.Label
        Dim Bvoof164Label As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim KBIPGP54fenLabel As System.Windows.Forms.Label
        Dim C9ewIGLabel As System.Windows.Forms.Label
        Dim WnesdkLabel As System.Windows.Forms.Label
        Dim BdewfwfLabel As System.Windows.Forms.Label
        Dim EwofiegwLabel As System.Windows.Forms.Label
        Dim HttgwghLabel As System.Windows.Forms.Label
        Dim IbeivegLabel As System.Windows.Forms.Label
        Dim WbowttLabel As System.Windows.Forms.Label
        Dim OoeqfvwLabel As System.Windows.Forms.Label
        Dim GbowLabel As System.Windows.Forms.Label
        Dim VdaiLabel As System.Windows.Forms.Label
        Dim VnsoLabel As System.Windows.Forms.Label
        Dim BvffdfbLabel As System.Windows.Forms.Label
        Dim CvdhdvhvLabel As System.Windows.Forms.Label
        Dim JfbefnckdLabel As System.Windows.Forms.Label
        Dim CdjhiLabel As System.Windows.Forms.Label
        Dim FniedLabel As System.Windows.Forms.Label
        Dim C53sd4feLabel As System.Windows.Forms.Label
        Dim Sdjhdsb6dfknjLabel As System.Windows.Forms.Label
        Dim Vw856emfLabel As System.Windows.Forms.Label
        Dim VndavhLabel As System.Windows.Forms.Label
        Dim ExplanationLabel As System.Windows.Forms.Label
        Dim ExamDateLabel As System.Windows.Forms.Label
        Dim SfjbefLabel As System.Windows.Forms.Label
        Dim Ebew1egLabel As System.Windows.Forms.Label
        Dim IhefheLabel As System.Windows.Forms.Label
        Dim Eg2vea5fsdLabel As System.Windows.Forms.Label
        Dim MarksLabel As System.Windows.Forms.Label
        Dim StudentNameLabel As System.Windows.Forms.Label
        Dim FhbeLabel As System.Windows.Forms.Label
        Dim DggdsLabel As System.Windows.Forms.Label
        Dim CbdsoLabel As System.Windows.Forms.Label
        Dim BniingiLabel As System.Windows.Forms.Label
        Dim JbsjdbdjfLabel As System.Windows.Forms.Label
        Dim JfbefnckdLabel1 As System.Windows.Forms.Label
        Dim Option1Label As System.Windows.Forms.Label
        Dim CvchLabel As System.Windows.Forms.Label
        Dim JbbvjbvLabel As System.Windows.Forms.Label
        Dim AxhsvhsaLabel As System.Windows.Forms.Label
        Dim HhdvvhLabel As System.Windows.Forms.Label
        Dim VjfbfdLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label57 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label65 As System.Windows.Forms.Label
        Dim Label66 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label68 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label74 As System.Windows.Forms.Label
        Dim Label75 As System.Windows.Forms.Label
        Dim Label76 As System.Windows.Forms.Label
        Dim Label77 As System.Windows.Forms.Label
        Dim Label78 As System.Windows.Forms.Label
        Dim Label79 As System.Windows.Forms.Label
        Dim Label80 As System.Windows.Forms.Label
        BjcbjbfjLabel = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Bfj26elfnLabel = New System.Windows.Forms.Label()
        Bvoof164Label = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        KBIPGP54fenLabel = New System.Windows.Forms.Label()
        C9ewIGLabel = New System.Windows.Forms.Label()
        WnesdkLabel = New System.Windows.Forms.Label()
        BdewfwfLabel = New System.Windows.Forms.Label()
        EwofiegwLabel = New System.Windows.Forms.Label()
        HttgwghLabel = New System.Windows.Forms.Label()
        IbeivegLabel = New System.Windows.Forms.Label()
        WbowttLabel = New System.Windows.Forms.Label()
        OoeqfvwLabel = New System.Windows.Forms.Label()
        GbowLabel = New System.Windows.Forms.Label()
        VdaiLabel = New System.Windows.Forms.Label()
        VnsoLabel = New System.Windows.Forms.Label()
        BvffdfbLabel = New System.Windows.Forms.Label()
        CvdhdvhvLabel = New System.Windows.Forms.Label()
        JfbefnckdLabel = New System.Windows.Forms.Label()
        CdjhiLabel = New System.Windows.Forms.Label()
        FniedLabel = New System.Windows.Forms.Label()
        C53sd4feLabel = New System.Windows.Forms.Label()
        Sdjhdsb6dfknjLabel = New System.Windows.Forms.Label()
        Vw856emfLabel = New System.Windows.Forms.Label()
        VndavhLabel = New System.Windows.Forms.Label()
        ExplanationLabel = New System.Windows.Forms.Label()
        ExamDateLabel = New System.Windows.Forms.Label()
        SfjbefLabel = New System.Windows.Forms.Label()
        Ebew1egLabel = New System.Windows.Forms.Label()
        IhefheLabel = New System.Windows.Forms.Label()
        Eg2vea5fsdLabel = New System.Windows.Forms.Label()
        MarksLabel = New System.Windows.Forms.Label()
        StudentNameLabel = New System.Windows.Forms.Label()
        FhbeLabel = New System.Windows.Forms.Label()
        DggdsLabel = New System.Windows.Forms.Label()
        CbdsoLabel = New System.Windows.Forms.Label()
        BniingiLabel = New System.Windows.Forms.Label()
        JbsjdbdjfLabel = New System.Windows.Forms.Label()
        JfbefnckdLabel1 = New System.Windows.Forms.Label()
        Option1Label = New System.Windows.Forms.Label()
        CvchLabel = New System.Windows.Forms.Label()
        JbbvjbvLabel = New System.Windows.Forms.Label()
        AxhsvhsaLabel = New System.Windows.Forms.Label()
        HhdvvhLabel = New System.Windows.Forms.Label()
        VjfbfdLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label57 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label65 = New System.Windows.Forms.Label()
        Label66 = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        Label68 = New System.Windows.Forms.Label()
        Label69 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label72 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        Label74 = New System.Windows.Forms.Label()
        Label75 = New System.Windows.Forms.Label()
        Label76 = New System.Windows.Forms.Label()
        Label77 = New System.Windows.Forms.Label()
        Label78 = New System.Windows.Forms.Label()
        Label79 = New System.Windows.Forms.Label()
        Label80 = New System.Windows.Forms.Label()
        '
        'BjcbjbfjLabel
        '
        BjcbjbfjLabel.AutoSize = True
        BjcbjbfjLabel.Location = New System.Drawing.Point(48, 50)
        BjcbjbfjLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        BjcbjbfjLabel.Name = "BjcbjbfjLabel"
        BjcbjbfjLabel.Size = New System.Drawing.Size(43, 13)
        BjcbjbfjLabel.TabIndex = 163
        BjcbjbfjLabel.Text = "bjcbjbfj:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(336, 160)
        Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(74, 13)
        Label20.TabIndex = 162
        Label20.Text = "Dhek78bn ID:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(60, 208)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(40, 13)
        Label21.TabIndex = 161
        Label21.Text = "bfvvfh:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(56, 166)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(44, 13)
        Label22.TabIndex = 160
        Label22.Text = "bjdbfjdf:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(42, 135)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(40, 13)
        Label23.TabIndex = 159
        Label23.Text = "dnkbg:"
        '
        'Bfj26elfnLabel
        '
        Bfj26elfnLabel.AutoSize = True
        Bfj26elfnLabel.Location = New System.Drawing.Point(175, 52)
        Bfj26elfnLabel.Name = "Bfj26elfnLabel"
        Bfj26elfnLabel.Size = New System.Drawing.Size(50, 13)
        Bfj26elfnLabel.TabIndex = 158
        Bfj26elfnLabel.Text = "bfj26elfn:"
        '
        'Bvoof164Label
        '
        Bvoof164Label.AutoSize = True
        Bvoof164Label.Location = New System.Drawing.Point(189, 74)
        Bvoof164Label.Name = "Bvoof164Label"
        Bvoof164Label.Size = New System.Drawing.Size(55, 13)
        Bvoof164Label.TabIndex = 157
        Bvoof164Label.Text = "bvoof164:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(237, 39)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(50, 13)
        Label24.TabIndex = 18
        Label24.Text = "dsvbsbg:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(237, 65)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(28, 13)
        Label25.TabIndex = 20
        Label25.Text = "vfvf:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(237, 91)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(43, 13)
        Label26.TabIndex = 22
        Label26.Text = "e3gefv:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(237, 117)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(46, 13)
        Label27.TabIndex = 24
        Label27.Text = "veggvd:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(237, 143)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(46, 13)
        Label28.TabIndex = 26
        Label28.Text = "tehbfdv:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(237, 169)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(46, 13)
        Label29.TabIndex = 28
        Label29.Text = "bqetbdf:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(237, 195)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(52, 13)
        Label30.TabIndex = 30
        Label30.Text = "ebeqgdv:"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(237, 221)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(39, 13)
        Label31.TabIndex = 32
        Label31.Text = "egdvx:"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(33, 36)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(44, 13)
        Label32.TabIndex = 0
        Label32.Text = "didhvid:"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(33, 62)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(46, 13)
        Label33.TabIndex = 2
        Label33.Text = "ebbdne:"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(33, 88)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(36, 13)
        Label34.TabIndex = 4
        Label34.Text = "vevie:"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(33, 114)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(41, 13)
        Label35.TabIndex = 6
        Label35.Text = "bteidbj:"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(33, 140)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(46, 13)
        Label36.TabIndex = 8
        Label36.Text = "vndove:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(33, 166)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(28, 13)
        Label37.TabIndex = 10
        Label37.Text = "bae:"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(33, 192)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(40, 13)
        Label38.TabIndex = 12
        Label38.Text = "vbege:"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(33, 218)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(42, 13)
        Label39.TabIndex = 14
        Label39.Text = "ntwndf:"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(33, 244)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(39, 13)
        Label40.TabIndex = 16
        Label40.Text = "fsgfbd:"
        '
        'KBIPGP54fenLabel
        '
        KBIPGP54fenLabel.AutoSize = True
        KBIPGP54fenLabel.Location = New System.Drawing.Point(60, 133)
        KBIPGP54fenLabel.Name = "KBIPGP54fenLabel"
        KBIPGP54fenLabel.Size = New System.Drawing.Size(76, 13)
        KBIPGP54fenLabel.TabIndex = 78
        KBIPGP54fenLabel.Text = "KBIPGP54fen:"
        '
        'C9ewIGLabel
        '
        C9ewIGLabel.AutoSize = True
        C9ewIGLabel.Location = New System.Drawing.Point(358, 43)
        C9ewIGLabel.Name = "C9ewIGLabel"
        C9ewIGLabel.Size = New System.Drawing.Size(50, 13)
        C9ewIGLabel.TabIndex = 36
        C9ewIGLabel.Text = "c9ew IG:"
        '
        'WnesdkLabel
        '
        WnesdkLabel.AutoSize = True
        WnesdkLabel.Location = New System.Drawing.Point(358, 69)
        WnesdkLabel.Name = "WnesdkLabel"
        WnesdkLabel.Size = New System.Drawing.Size(50, 13)
        WnesdkLabel.TabIndex = 38
        WnesdkLabel.Text = "Wnesdk:"
        '
        'BdewfwfLabel
        '
        BdewfwfLabel.AutoSize = True
        BdewfwfLabel.Location = New System.Drawing.Point(358, 95)
        BdewfwfLabel.Name = "BdewfwfLabel"
        BdewfwfLabel.Size = New System.Drawing.Size(51, 13)
        BdewfwfLabel.TabIndex = 40
        BdewfwfLabel.Text = "Bdewfwf:"
        '
        'EwofiegwLabel
        '
        EwofiegwLabel.AutoSize = True
        EwofiegwLabel.Location = New System.Drawing.Point(358, 121)
        EwofiegwLabel.Name = "EwofiegwLabel"
        EwofiegwLabel.Size = New System.Drawing.Size(55, 13)
        EwofiegwLabel.TabIndex = 42
        EwofiegwLabel.Text = "ewofiegw:"
        '
        'HttgwghLabel
        '
        HttgwghLabel.AutoSize = True
        HttgwghLabel.Location = New System.Drawing.Point(358, 147)
        HttgwghLabel.Name = "HttgwghLabel"
        HttgwghLabel.Size = New System.Drawing.Size(48, 13)
        HttgwghLabel.TabIndex = 44
        HttgwghLabel.Text = "httgwgh:"
        '
        'IbeivegLabel
        '
        IbeivegLabel.AutoSize = True
        IbeivegLabel.Location = New System.Drawing.Point(358, 173)
        IbeivegLabel.Name = "IbeivegLabel"
        IbeivegLabel.Size = New System.Drawing.Size(44, 13)
        IbeivegLabel.TabIndex = 46
        IbeivegLabel.Text = "ibeiveg:"
        '
        'WbowttLabel
        '
        WbowttLabel.AutoSize = True
        WbowttLabel.Location = New System.Drawing.Point(358, 199)
        WbowttLabel.Name = "WbowttLabel"
        WbowttLabel.Size = New System.Drawing.Size(44, 13)
        WbowttLabel.TabIndex = 48
        WbowttLabel.Text = "wbowtt:"
        '
        'OoeqfvwLabel
        '
        OoeqfvwLabel.AutoSize = True
        OoeqfvwLabel.Location = New System.Drawing.Point(358, 225)
        OoeqfvwLabel.Name = "OoeqfvwLabel"
        OoeqfvwLabel.Size = New System.Drawing.Size(51, 13)
        OoeqfvwLabel.TabIndex = 50
        OoeqfvwLabel.Text = "ooeqfvw:"
        '
        'GbowLabel
        '
        GbowLabel.AutoSize = True
        GbowLabel.Location = New System.Drawing.Point(358, 251)
        GbowLabel.Name = "GbowLabel"
        GbowLabel.Size = New System.Drawing.Size(36, 13)
        GbowLabel.TabIndex = 52
        GbowLabel.Text = "gbow:"
        '
        'VdaiLabel
        '
        VdaiLabel.AutoSize = True
        VdaiLabel.Location = New System.Drawing.Point(358, 277)
        VdaiLabel.Name = "VdaiLabel"
        VdaiLabel.Size = New System.Drawing.Size(30, 13)
        VdaiLabel.TabIndex = 54
        VdaiLabel.Text = "vdai:"
        '
        'VnsoLabel
        '
        VnsoLabel.AutoSize = True
        VnsoLabel.Location = New System.Drawing.Point(358, 303)
        VnsoLabel.Name = "VnsoLabel"
        VnsoLabel.Size = New System.Drawing.Size(33, 13)
        VnsoLabel.TabIndex = 56
        VnsoLabel.Text = "vnso:"
        '
        'BvffdfbLabel
        '
        BvffdfbLabel.AutoSize = True
        BvffdfbLabel.Location = New System.Drawing.Point(358, 330)
        BvffdfbLabel.Name = "BvffdfbLabel"
        BvffdfbLabel.Size = New System.Drawing.Size(43, 13)
        BvffdfbLabel.TabIndex = 58
        BvffdfbLabel.Text = "bvffdfb:"
        '
        'CvdhdvhvLabel
        '
        CvdhdvhvLabel.AutoSize = True
        CvdhdvhvLabel.Location = New System.Drawing.Point(358, 355)
        CvdhdvhvLabel.Name = "CvdhdvhvLabel"
        CvdhdvhvLabel.Size = New System.Drawing.Size(58, 13)
        CvdhdvhvLabel.TabIndex = 60
        CvdhdvhvLabel.Text = "cvdhdvhv:"
        '
        'JfbefnckdLabel
        '
        JfbefnckdLabel.AutoSize = True
        JfbefnckdLabel.Location = New System.Drawing.Point(13, 27)
        JfbefnckdLabel.Name = "JfbefnckdLabel"
        JfbefnckdLabel.Size = New System.Drawing.Size(54, 13)
        JfbefnckdLabel.TabIndex = 0
        JfbefnckdLabel.Text = "jfbefnckd:"
        '
        'CdjhiLabel
        '
        CdjhiLabel.AutoSize = True
        CdjhiLabel.Location = New System.Drawing.Point(13, 53)
        CdjhiLabel.Name = "CdjhiLabel"
        CdjhiLabel.Size = New System.Drawing.Size(32, 13)
        CdjhiLabel.TabIndex = 2
        CdjhiLabel.Text = "cdjhi:"
        '
        'FniedLabel
        '
        FniedLabel.AutoSize = True
        FniedLabel.Location = New System.Drawing.Point(13, 79)
        FniedLabel.Name = "FniedLabel"
        FniedLabel.Size = New System.Drawing.Size(33, 13)
        FniedLabel.TabIndex = 4
        FniedLabel.Text = "fnied:"
        '
        'C53sd4feLabel
        '
        C53sd4feLabel.AutoSize = True
        C53sd4feLabel.Location = New System.Drawing.Point(13, 105)
        C53sd4feLabel.Name = "C53sd4feLabel"
        C53sd4feLabel.Size = New System.Drawing.Size(54, 13)
        C53sd4feLabel.TabIndex = 6
        C53sd4feLabel.Text = "c53sd4fe:"
        '
        'Sdjhdsb6dfknjLabel
        '
        Sdjhdsb6dfknjLabel.AutoSize = True
        Sdjhdsb6dfknjLabel.Location = New System.Drawing.Point(13, 131)
        Sdjhdsb6dfknjLabel.Name = "Sdjhdsb6dfknjLabel"
        Sdjhdsb6dfknjLabel.Size = New System.Drawing.Size(75, 13)
        Sdjhdsb6dfknjLabel.TabIndex = 8
        Sdjhdsb6dfknjLabel.Text = "sdjhdsb6dfknj:"
        '
        'Vw856emfLabel
        '
        Vw856emfLabel.AutoSize = True
        Vw856emfLabel.Location = New System.Drawing.Point(13, 157)
        Vw856emfLabel.Name = "Vw856emfLabel"
        Vw856emfLabel.Size = New System.Drawing.Size(59, 13)
        Vw856emfLabel.TabIndex = 10
        Vw856emfLabel.Text = "vw856emf:"
        '
        'VndavhLabel
        '
        VndavhLabel.AutoSize = True
        VndavhLabel.Location = New System.Drawing.Point(13, 183)
        VndavhLabel.Name = "VndavhLabel"
        VndavhLabel.Size = New System.Drawing.Size(46, 13)
        VndavhLabel.TabIndex = 12
        VndavhLabel.Text = "vndavh:"
        '
        'ExplanationLabel
        '
        ExplanationLabel.AutoSize = True
        ExplanationLabel.Location = New System.Drawing.Point(13, 209)
        ExplanationLabel.Name = "ExplanationLabel"
        ExplanationLabel.Size = New System.Drawing.Size(65, 13)
        ExplanationLabel.TabIndex = 14
        ExplanationLabel.Text = "Explanation:"
        '
        'ExamDateLabel
        '
        ExamDateLabel.AutoSize = True
        ExamDateLabel.Location = New System.Drawing.Point(13, 236)
        ExamDateLabel.Name = "ExamDateLabel"
        ExamDateLabel.Size = New System.Drawing.Size(62, 13)
        ExamDateLabel.TabIndex = 16
        ExamDateLabel.Text = "Exam Date:"
        '
        'SfjbefLabel
        '
        SfjbefLabel.AutoSize = True
        SfjbefLabel.Location = New System.Drawing.Point(13, 261)
        SfjbefLabel.Name = "SfjbefLabel"
        SfjbefLabel.Size = New System.Drawing.Size(35, 13)
        SfjbefLabel.TabIndex = 18
        SfjbefLabel.Text = "sfjbef:"
        '
        'Ebew1egLabel
        '
        Ebew1egLabel.AutoSize = True
        Ebew1egLabel.Location = New System.Drawing.Point(13, 287)
        Ebew1egLabel.Name = "Ebew1egLabel"
        Ebew1egLabel.Size = New System.Drawing.Size(54, 13)
        Ebew1egLabel.TabIndex = 20
        Ebew1egLabel.Text = "ebew1eg:"
        '
        'IhefheLabel
        '
        IhefheLabel.AutoSize = True
        IhefheLabel.Location = New System.Drawing.Point(13, 313)
        IhefheLabel.Name = "IhefheLabel"
        IhefheLabel.Size = New System.Drawing.Size(39, 13)
        IhefheLabel.TabIndex = 22
        IhefheLabel.Text = "ihefhe:"
        '
        'Eg2vea5fsdLabel
        '
        Eg2vea5fsdLabel.AutoSize = True
        Eg2vea5fsdLabel.Location = New System.Drawing.Point(13, 339)
        Eg2vea5fsdLabel.Name = "Eg2vea5fsdLabel"
        Eg2vea5fsdLabel.Size = New System.Drawing.Size(66, 13)
        Eg2vea5fsdLabel.TabIndex = 24
        Eg2vea5fsdLabel.Text = "eg2vea5fsd:"
        '
        'MarksLabel
        '
        MarksLabel.AutoSize = True
        MarksLabel.Location = New System.Drawing.Point(13, 365)
        MarksLabel.Name = "MarksLabel"
        MarksLabel.Size = New System.Drawing.Size(39, 13)
        MarksLabel.TabIndex = 26
        MarksLabel.Text = "Marks:"
        '
        'StudentNameLabel
        '
        StudentNameLabel.AutoSize = True
        StudentNameLabel.Location = New System.Drawing.Point(13, 391)
        StudentNameLabel.Name = "StudentNameLabel"
        StudentNameLabel.Size = New System.Drawing.Size(78, 13)
        StudentNameLabel.TabIndex = 28
        StudentNameLabel.Text = "Student Name:"
        '
        'FhbeLabel
        '
        FhbeLabel.AutoSize = True
        FhbeLabel.Location = New System.Drawing.Point(13, 418)
        FhbeLabel.Name = "FhbeLabel"
        FhbeLabel.Size = New System.Drawing.Size(31, 13)
        FhbeLabel.TabIndex = 30
        FhbeLabel.Text = "fhbe:"
        '
        'DggdsLabel
        '
        DggdsLabel.AutoSize = True
        DggdsLabel.Location = New System.Drawing.Point(13, 443)
        DggdsLabel.Name = "DggdsLabel"
        DggdsLabel.Size = New System.Drawing.Size(39, 13)
        DggdsLabel.TabIndex = 32
        DggdsLabel.Text = "dggds:"
        '
        'CbdsoLabel
        '
        CbdsoLabel.AutoSize = True
        CbdsoLabel.Location = New System.Drawing.Point(13, 469)
        CbdsoLabel.Name = "CbdsoLabel"
        CbdsoLabel.Size = New System.Drawing.Size(39, 13)
        CbdsoLabel.TabIndex = 34
        CbdsoLabel.Text = "cbdso:"
        '
        'BniingiLabel
        '
        BniingiLabel.AutoSize = True
        BniingiLabel.Location = New System.Drawing.Point(346, 283)
        BniingiLabel.Name = "BniingiLabel"
        BniingiLabel.Size = New System.Drawing.Size(40, 13)
        BniingiLabel.TabIndex = 77
        BniingiLabel.Text = "bniingi:"
        '
        'JbsjdbdjfLabel
        '
        JbsjdbdjfLabel.AutoSize = True
        JbsjdbdjfLabel.Location = New System.Drawing.Point(82, 276)
        JbsjdbdjfLabel.Name = "JbsjdbdjfLabel"
        JbsjdbdjfLabel.Size = New System.Drawing.Size(48, 13)
        JbsjdbdjfLabel.TabIndex = 76
        JbsjdbdjfLabel.Text = "jbsjdbdjf:"
        '
        'JfbefnckdLabel1
        '
        JfbefnckdLabel1.AutoSize = True
        JfbefnckdLabel1.Location = New System.Drawing.Point(261, 49)
        JfbefnckdLabel1.Name = "JfbefnckdLabel1"
        JfbefnckdLabel1.Size = New System.Drawing.Size(54, 13)
        JfbefnckdLabel1.TabIndex = 75
        JfbefnckdLabel1.Text = "jfbefnckd:"
        '
        'Option1Label
        '
        Option1Label.AutoSize = True
        Option1Label.Location = New System.Drawing.Point(49, 44)
        Option1Label.Name = "Option1Label"
        Option1Label.Size = New System.Drawing.Size(47, 13)
        Option1Label.TabIndex = 74
        Option1Label.Text = "Option1:"
        '
        'CvchLabel
        '
        CvchLabel.AutoSize = True
        CvchLabel.Location = New System.Drawing.Point(281, 111)
        CvchLabel.Name = "CvchLabel"
        CvchLabel.Size = New System.Drawing.Size(34, 13)
        CvchLabel.TabIndex = 65
        CvchLabel.Text = "cvch:"
        '
        'JbbvjbvLabel
        '
        JbbvjbvLabel.AutoSize = True
        JbbvjbvLabel.Location = New System.Drawing.Point(281, 137)
        JbbvjbvLabel.Name = "JbbvjbvLabel"
        JbbvjbvLabel.Size = New System.Drawing.Size(44, 13)
        JbbvjbvLabel.TabIndex = 67
        JbbvjbvLabel.Text = "jbbvjbv:"
        '
        'AxhsvhsaLabel
        '
        AxhsvhsaLabel.AutoSize = True
        AxhsvhsaLabel.Location = New System.Drawing.Point(281, 163)
        AxhsvhsaLabel.Name = "AxhsvhsaLabel"
        AxhsvhsaLabel.Size = New System.Drawing.Size(55, 13)
        AxhsvhsaLabel.TabIndex = 69
        AxhsvhsaLabel.Text = "axhsvhsa:"
        '
        'HhdvvhLabel
        '
        HhdvvhLabel.AutoSize = True
        HhdvvhLabel.Location = New System.Drawing.Point(281, 189)
        HhdvvhLabel.Name = "HhdvvhLabel"
        HhdvvhLabel.Size = New System.Drawing.Size(46, 13)
        HhdvvhLabel.TabIndex = 71
        HhdvvhLabel.Text = "hhdvvh:"
        '
        'VjfbfdLabel
        '
        VjfbfdLabel.AutoSize = True
        VjfbfdLabel.Location = New System.Drawing.Point(281, 215)
        VjfbfdLabel.Name = "VjfbfdLabel"
        VjfbfdLabel.Size = New System.Drawing.Size(36, 13)
        VjfbfdLabel.TabIndex = 73
        VjfbfdLabel.Text = "vjfbfd:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(60, 133)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(76, 13)
        Label1.TabIndex = 78
        Label1.Text = "KBIPGP54fen:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(358, 43)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(50, 13)
        Label2.TabIndex = 36
        Label2.Text = "c9ew IG:"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(358, 69)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(50, 13)
        Label42.TabIndex = 38
        Label42.Text = "Wnesdk:"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(358, 95)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(51, 13)
        Label43.TabIndex = 40
        Label43.Text = "Bdewfwf:"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(358, 121)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(55, 13)
        Label44.TabIndex = 42
        Label44.Text = "ewofiegw:"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(358, 147)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(48, 13)
        Label45.TabIndex = 44
        Label45.Text = "httgwgh:"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(358, 173)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(44, 13)
        Label46.TabIndex = 46
        Label46.Text = "ibeiveg:"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(358, 199)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(44, 13)
        Label47.TabIndex = 48
        Label47.Text = "wbowtt:"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(358, 225)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(51, 13)
        Label48.TabIndex = 50
        Label48.Text = "ooeqfvw:"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(358, 251)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(36, 13)
        Label49.TabIndex = 52
        Label49.Text = "gbow:"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(358, 277)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(30, 13)
        Label50.TabIndex = 54
        Label50.Text = "vdai:"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(358, 303)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(33, 13)
        Label51.TabIndex = 56
        Label51.Text = "vnso:"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(358, 330)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(43, 13)
        Label52.TabIndex = 58
        Label52.Text = "bvffdfb:"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(358, 355)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(58, 13)
        Label53.TabIndex = 60
        Label53.Text = "cvdhdvhv:"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(13, 27)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(54, 13)
        Label54.TabIndex = 0
        Label54.Text = "jfbefnckd:"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(13, 53)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(32, 13)
        Label55.TabIndex = 2
        Label55.Text = "cdjhi:"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(13, 79)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(33, 13)
        Label56.TabIndex = 4
        Label56.Text = "fnied:"
        '
        'Label57
        '
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(13, 105)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(54, 13)
        Label57.TabIndex = 6
        Label57.Text = "c53sd4fe:"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(13, 131)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(75, 13)
        Label58.TabIndex = 8
        Label58.Text = "sdjhdsb6dfknj:"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(13, 157)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(59, 13)
        Label59.TabIndex = 10
        Label59.Text = "vw856emf:"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(13, 183)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(46, 13)
        Label60.TabIndex = 12
        Label60.Text = "vndavh:"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(13, 209)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(65, 13)
        Label61.TabIndex = 14
        Label61.Text = "Explanation:"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(13, 236)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(62, 13)
        Label62.TabIndex = 16
        Label62.Text = "Exam Date:"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(13, 261)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(35, 13)
        Label63.TabIndex = 18
        Label63.Text = "sfjbef:"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(13, 287)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(54, 13)
        Label64.TabIndex = 20
        Label64.Text = "ebew1eg:"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(13, 313)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(39, 13)
        Label65.TabIndex = 22
        Label65.Text = "ihefhe:"
        '
        'Label66
        '
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(13, 339)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(66, 13)
        Label66.TabIndex = 24
        Label66.Text = "eg2vea5fsd:"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(13, 365)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(39, 13)
        Label67.TabIndex = 26
        Label67.Text = "Marks:"
        '
        'Label68
        '
        Label68.AutoSize = True
        Label68.Location = New System.Drawing.Point(13, 391)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(78, 13)
        Label68.TabIndex = 28
        Label68.Text = "Student Name:"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(13, 418)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(31, 13)
        Label69.TabIndex = 30
        Label69.Text = "fhbe:"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(13, 443)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(39, 13)
        Label70.TabIndex = 32
        Label70.Text = "dggds:"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(13, 469)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(39, 13)
        Label71.TabIndex = 34
        Label71.Text = "cbdso:"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(346, 283)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(40, 13)
        Label72.TabIndex = 77
        Label72.Text = "bniingi:"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(82, 276)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(48, 13)
        Label73.TabIndex = 76
        Label73.Text = "jbsjdbdjf:"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Location = New System.Drawing.Point(261, 49)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(54, 13)
        Label74.TabIndex = 75
        Label74.Text = "jfbefnckd:"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(49, 44)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(47, 13)
        Label75.TabIndex = 74
        Label75.Text = "Option1:"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(281, 111)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(34, 13)
        Label76.TabIndex = 65
        Label76.Text = "cvch:"
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(281, 137)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(44, 13)
        Label77.TabIndex = 67
        Label77.Text = "jbbvjbv:"
        '
        'Label78
        '
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(281, 163)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(55, 13)
        Label78.TabIndex = 69
        Label78.Text = "axhsvhsa:"
        '
        'Label79
        '
        Label79.AutoSize = True
        Label79.Location = New System.Drawing.Point(281, 189)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(46, 13)
        Label79.TabIndex = 71
        Label79.Text = "hhdvvh:"
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(281, 215)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(36, 13)
        Label80.TabIndex = 73
        Label80.Text = "vjfbfd:"
        '
        'BVFngDataSet
        '
        Me.BVFngDataSet.DataSetName = "BVFngDataSet"
        Me.BVFngDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DJTooP279LKBindingSource
        '
        Me.DJTooP279LKBindingSource.DataMember = "DJTooP279LK"
        Me.DJTooP279LKBindingSource.DataSource = Me.BVFngDataSet
        '
        'DJTooP279LKTableAdapter
        '
        Me.DJTooP279LKTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AWTGG25nkvbfTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BOCDTableAdapter = Nothing
        Me.TableAdapterManager.bvjbdTableAdapter = Nothing
        Me.TableAdapterManager.bvjbjTableAdapter = Nothing
        Me.TableAdapterManager.bvjbjvTableAdapter = Nothing
        Me.TableAdapterManager.bwowtTableAdapter = Nothing
        Me.TableAdapterManager.dhfvdvTableAdapter = Nothing
        Me.TableAdapterManager.DJTooP279LKTableAdapter = Me.DJTooP279LKTableAdapter
        Me.TableAdapterManager.dvdhfvhTableAdapter = Nothing
        Me.TableAdapterManager.EfvewTableAdapter = Nothing
        Me.TableAdapterManager.egfbfTableAdapter = Nothing
        Me.TableAdapterManager.fdgvfgTableAdapter = Nothing
        Me.TableAdapterManager.fdvsbdTableAdapter = Nothing
        Me.TableAdapterManager.FebcbTableAdapter = Nothing
        Me.TableAdapterManager.fjebgTableAdapter = Nothing
        Me.TableAdapterManager.fvhjbfhTableAdapter = Nothing
        Me.TableAdapterManager.GCDGcgTableAdapter = Nothing
        Me.TableAdapterManager.GDggTableAdapter = Me.GDggTableAdapter
        Me.TableAdapterManager.GPT1257jwpsenTableAdapter = Me.GPT1257jwpsenTableAdapter
        Me.TableAdapterManager.HCVHvdhTableAdapter = Nothing
        Me.TableAdapterManager.HDHfTableAdapter = Nothing
        Me.TableAdapterManager.hvdhhTableAdapter = Nothing
        Me.TableAdapterManager.hvjadTableAdapter = Nothing
        Me.TableAdapterManager.hzcviTableAdapter = Nothing
        Me.TableAdapterManager.jbgjdfbTableAdapter = Nothing
        Me.TableAdapterManager.KsWesaj99KTableAdapter = Nothing
        Me.TableAdapterManager.mnfigTableAdapter = Nothing
        Me.TableAdapterManager.NOGDcgw_TableAdapter = Me.NOGDcgw_TableAdapter
        Me.TableAdapterManager.OhfeiTableAdapter = Me.OhfeiTableAdapter
        Me.TableAdapterManager.sdbfgtTableAdapter = Nothing
        Me.TableAdapterManager.sdjfvsdjTableAdapter = Nothing
        Me.TableAdapterManager.SdnwqiTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = eDiary4U.BVFngDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VCFSTableAdapter = Nothing
        Me.TableAdapterManager.VCsvvTableAdapter = Nothing
        Me.TableAdapterManager.vdsjvbvTableAdapter = Nothing
        Me.TableAdapterManager.vhhsTableAdapter = Nothing
        Me.TableAdapterManager.vjbjvfTableAdapter = Nothing
        Me.TableAdapterManager.vsdhvdshTableAdapter = Nothing
        Me.TableAdapterManager.ZbdfbTableAdapter = Nothing
        '
        'GDggTableAdapter
        '
        Me.GDggTableAdapter.ClearBeforeFill = True
        '
        'GPT1257jwpsenTableAdapter
        '
        Me.GPT1257jwpsenTableAdapter.ClearBeforeFill = True
        '
        'NOGDcgw_TableAdapter
        '
        Me.NOGDcgw_TableAdapter.ClearBeforeFill = True
        '
        'OhfeiTableAdapter
        '
        Me.OhfeiTableAdapter.ClearBeforeFill = True
        '
        'VENqsalIDTextBox
        '
        Me.VENqsalIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DJTooP279LKBindingSource, "VENqsalID", True))
        Me.VENqsalIDTextBox.Location = New System.Drawing.Point(25, 4)
        Me.VENqsalIDTextBox.Name = "VENqsalIDTextBox"
        Me.VENqsalIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VENqsalIDTextBox.TabIndex = 4
        '
        'GPT1257jwpsenBindingSource
        '
        Me.GPT1257jwpsenBindingSource.DataMember = "GPT1257jwpsen"
        Me.GPT1257jwpsenBindingSource.DataSource = Me.BVFngDataSet
        '
        'OhfeiBindingSource
        '
        Me.OhfeiBindingSource.DataMember = "Ohfei"
        Me.OhfeiBindingSource.DataSource = Me.BVFngDataSet
        '
        'NOGDcgw_BindingSource
        '
        Me.NOGDcgw_BindingSource.DataMember = "NOGDcgw "
        Me.NOGDcgw_BindingSource.DataSource = Me.BVFngDataSet
        '
        'GDggBindingSource
        '
        Me.GDggBindingSource.DataMember = "GDgg"
        Me.GDggBindingSource.DataSource = Me.BVFngDataSet
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Group name", "Sub group name", "Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox5.Location = New System.Drawing.Point(131, 396)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(10, 26)
        Me.ComboBox5.TabIndex = 3
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Group name", "Sub group name", "Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox4.Location = New System.Drawing.Point(130, 362)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(10, 26)
        Me.ComboBox4.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.Panel28)
        Me.Panel4.Controls.Add(Me.ComboBox5)
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(925, 573)
        Me.Panel4.TabIndex = 62
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel3)
        Me.Panel7.Location = New System.Drawing.Point(250, 40)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(674, 547)
        Me.Panel7.TabIndex = 299
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.DataGridView1)
        Me.Panel8.Location = New System.Drawing.Point(0, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(673, 183)
        Me.Panel8.TabIndex = 301
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Location = New System.Drawing.Point(493, 135)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 43)
        Me.Button2.TabIndex = 182
        Me.Button2.Text = "Import"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, -5)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(671, 137)
        Me.DataGridView1.TabIndex = 299
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.Button8)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Controls.Add(Me.ComboBox21)
        Me.Panel5.Controls.Add(Me.ComboBox20)
        Me.Panel5.Controls.Add(Me.Option1TextBox)
        Me.Panel5.Controls.Add(Me.CdjhiTextBox)
        Me.Panel5.Location = New System.Drawing.Point(1, 185)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(675, 347)
        Me.Panel5.TabIndex = 300
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button8.Location = New System.Drawing.Point(262, 199)
        Me.Button8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(169, 43)
        Me.Button8.TabIndex = 179
        Me.Button8.Text = "NEXT"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(32, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(141, 18)
        Me.Label17.TabIndex = 178
        Me.Label17.Text = "Sub group name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 18)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Group name"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(492, 145)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(114, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Add New"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(489, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Add New"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox21
        '
        Me.ComboBox21.DataSource = Me.VdbjkBindingSource
        Me.ComboBox21.DisplayMember = "cdjhi"
        Me.ComboBox21.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(189, 145)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(290, 26)
        Me.ComboBox21.TabIndex = 1
        Me.ComboBox21.ValueMember = "jfbefnckd"
        '
        'VdbjkBindingSource
        '
        Me.VdbjkBindingSource.DataMember = "vdbjk"
        Me.VdbjkBindingSource.DataSource = Me.INPSmcdBindingSource
        '
        'INPSmcdBindingSource
        '
        Me.INPSmcdBindingSource.DataMember = "INPSmcd"
        Me.INPSmcdBindingSource.DataSource = Me.GPT1257jwpsenBindingSource
        '
        'ComboBox20
        '
        Me.ComboBox20.DataSource = Me.INPSmcdBindingSource
        Me.ComboBox20.DisplayMember = "Option1"
        Me.ComboBox20.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(185, 68)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(289, 26)
        Me.ComboBox20.TabIndex = 0
        Me.ComboBox20.ValueMember = "VENqsalID"
        '
        'Option1TextBox
        '
        Me.Option1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DJTooP279LKBindingSource, "Option1", True))
        Me.Option1TextBox.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1TextBox.Location = New System.Drawing.Point(188, 68)
        Me.Option1TextBox.Name = "Option1TextBox"
        Me.Option1TextBox.Size = New System.Drawing.Size(289, 27)
        Me.Option1TextBox.TabIndex = 75
        '
        'CdjhiTextBox
        '
        Me.CdjhiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "cdjhi", True))
        Me.CdjhiTextBox.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CdjhiTextBox.Location = New System.Drawing.Point(189, 143)
        Me.CdjhiTextBox.Name = "CdjhiTextBox"
        Me.CdjhiTextBox.Size = New System.Drawing.Size(291, 27)
        Me.CdjhiTextBox.TabIndex = 3
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.SlateGray
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.PictureBox2)
        Me.Panel9.Controls.Add(Me.Button7)
        Me.Panel9.Controls.Add(Me.Panel16)
        Me.Panel9.Controls.Add(Me.Label85)
        Me.Panel9.Location = New System.Drawing.Point(1, 185)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(675, 347)
        Me.Panel9.TabIndex = 302
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.right1
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(235, 251)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 181
        Me.PictureBox2.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button7.Location = New System.Drawing.Point(344, 194)
        Me.Button7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(214, 43)
        Me.Button7.TabIndex = 180
        Me.Button7.Text = "Import another list"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Label1)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.ComboBox29)
        Me.Panel16.Controls.Add(Me.TextBox34)
        Me.Panel16.Controls.Add(Label72)
        Me.Panel16.Controls.Add(Me.TextBox35)
        Me.Panel16.Controls.Add(Label73)
        Me.Panel16.Controls.Add(Me.TextBox36)
        Me.Panel16.Controls.Add(Label74)
        Me.Panel16.Controls.Add(Me.TextBox37)
        Me.Panel16.Controls.Add(Label75)
        Me.Panel16.Controls.Add(Label76)
        Me.Panel16.Controls.Add(Me.TextBox38)
        Me.Panel16.Controls.Add(Label77)
        Me.Panel16.Controls.Add(Me.TextBox39)
        Me.Panel16.Controls.Add(Label78)
        Me.Panel16.Controls.Add(Me.TextBox40)
        Me.Panel16.Controls.Add(Label79)
        Me.Panel16.Controls.Add(Me.TextBox41)
        Me.Panel16.Controls.Add(Label80)
        Me.Panel16.Controls.Add(Me.TextBox42)
        Me.Panel16.Controls.Add(Me.TextBox43)
        Me.Panel16.Controls.Add(Me.TextBox44)
        Me.Panel16.Controls.Add(Me.ComboBox30)
        Me.Panel16.Location = New System.Drawing.Point(749, 91)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(10, 10)
        Me.Panel16.TabIndex = 7
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.TextBox6)
        Me.Panel17.Controls.Add(Me.ComboBox28)
        Me.Panel17.Controls.Add(Label2)
        Me.Panel17.Controls.Add(Me.TextBox7)
        Me.Panel17.Controls.Add(Label42)
        Me.Panel17.Controls.Add(Me.TextBox8)
        Me.Panel17.Controls.Add(Label43)
        Me.Panel17.Controls.Add(Me.TextBox9)
        Me.Panel17.Controls.Add(Label44)
        Me.Panel17.Controls.Add(Me.TextBox10)
        Me.Panel17.Controls.Add(Label45)
        Me.Panel17.Controls.Add(Me.TextBox11)
        Me.Panel17.Controls.Add(Label46)
        Me.Panel17.Controls.Add(Me.TextBox12)
        Me.Panel17.Controls.Add(Label47)
        Me.Panel17.Controls.Add(Me.TextBox13)
        Me.Panel17.Controls.Add(Label48)
        Me.Panel17.Controls.Add(Me.TextBox14)
        Me.Panel17.Controls.Add(Label49)
        Me.Panel17.Controls.Add(Me.TextBox15)
        Me.Panel17.Controls.Add(Label50)
        Me.Panel17.Controls.Add(Me.TextBox16)
        Me.Panel17.Controls.Add(Label51)
        Me.Panel17.Controls.Add(Me.TextBox17)
        Me.Panel17.Controls.Add(Label52)
        Me.Panel17.Controls.Add(Me.DateTimePicker1)
        Me.Panel17.Controls.Add(Label53)
        Me.Panel17.Controls.Add(Me.TextBox18)
        Me.Panel17.Controls.Add(Label54)
        Me.Panel17.Controls.Add(Me.TextBox19)
        Me.Panel17.Controls.Add(Label55)
        Me.Panel17.Controls.Add(Label56)
        Me.Panel17.Controls.Add(Me.TextBox20)
        Me.Panel17.Controls.Add(Label57)
        Me.Panel17.Controls.Add(Me.TextBox21)
        Me.Panel17.Controls.Add(Label58)
        Me.Panel17.Controls.Add(Me.TextBox22)
        Me.Panel17.Controls.Add(Label59)
        Me.Panel17.Controls.Add(Me.TextBox23)
        Me.Panel17.Controls.Add(Label60)
        Me.Panel17.Controls.Add(Me.TextBox24)
        Me.Panel17.Controls.Add(Label61)
        Me.Panel17.Controls.Add(Me.TextBox25)
        Me.Panel17.Controls.Add(Label62)
        Me.Panel17.Controls.Add(Me.DateTimePicker2)
        Me.Panel17.Controls.Add(Label63)
        Me.Panel17.Controls.Add(Me.TextBox26)
        Me.Panel17.Controls.Add(Label64)
        Me.Panel17.Controls.Add(Me.TextBox27)
        Me.Panel17.Controls.Add(Label65)
        Me.Panel17.Controls.Add(Me.TextBox28)
        Me.Panel17.Controls.Add(Label66)
        Me.Panel17.Controls.Add(Me.TextBox29)
        Me.Panel17.Controls.Add(Label67)
        Me.Panel17.Controls.Add(Me.TextBox30)
        Me.Panel17.Controls.Add(Label68)
        Me.Panel17.Controls.Add(Me.TextBox31)
        Me.Panel17.Controls.Add(Label69)
        Me.Panel17.Controls.Add(Me.DateTimePicker3)
        Me.Panel17.Controls.Add(Label70)
        Me.Panel17.Controls.Add(Me.TextBox32)
        Me.Panel17.Controls.Add(Label71)
        Me.Panel17.Controls.Add(Me.TextBox33)
        Me.Panel17.Location = New System.Drawing.Point(42, 15)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(11, 11)
        Me.Panel17.TabIndex = 5
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(361, 434)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 63
        '
        'ComboBox28
        '
        Me.ComboBox28.DataSource = Me.GPT1257jwpsenBindingSource
        Me.ComboBox28.DisplayMember = "bvoof164"
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(441, 410)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox28.TabIndex = 62
        Me.ComboBox28.ValueMember = "Dhek78bnID"
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "c9ewIG", True))
        Me.TextBox7.Location = New System.Drawing.Point(422, 40)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(200, 20)
        Me.TextBox7.TabIndex = 37
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "Wnesdk", True))
        Me.TextBox8.Location = New System.Drawing.Point(422, 66)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(200, 20)
        Me.TextBox8.TabIndex = 39
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "Bdewfwf", True))
        Me.TextBox9.Location = New System.Drawing.Point(422, 92)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(200, 20)
        Me.TextBox9.TabIndex = 41
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ewofiegw", True))
        Me.TextBox10.Location = New System.Drawing.Point(422, 118)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(200, 20)
        Me.TextBox10.TabIndex = 43
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "httgwgh", True))
        Me.TextBox11.Location = New System.Drawing.Point(422, 144)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(200, 20)
        Me.TextBox11.TabIndex = 45
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ibeiveg", True))
        Me.TextBox12.Location = New System.Drawing.Point(422, 170)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(200, 20)
        Me.TextBox12.TabIndex = 47
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "wbowtt", True))
        Me.TextBox13.Location = New System.Drawing.Point(422, 196)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(200, 20)
        Me.TextBox13.TabIndex = 49
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ooeqfvw", True))
        Me.TextBox14.Location = New System.Drawing.Point(422, 222)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(200, 20)
        Me.TextBox14.TabIndex = 51
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "gbow", True))
        Me.TextBox15.Location = New System.Drawing.Point(422, 248)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(200, 20)
        Me.TextBox15.TabIndex = 53
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "vdai", True))
        Me.TextBox16.Location = New System.Drawing.Point(422, 274)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(200, 20)
        Me.TextBox16.TabIndex = 55
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "vnso", True))
        Me.TextBox17.Location = New System.Drawing.Point(422, 300)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(200, 20)
        Me.TextBox17.TabIndex = 57
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OhfeiBindingSource, "bvffdfb", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker1.Location = New System.Drawing.Point(422, 326)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 59
        '
        'TextBox18
        '
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "cvdhdvhv", True))
        Me.TextBox18.Location = New System.Drawing.Point(422, 352)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(200, 20)
        Me.TextBox18.TabIndex = 61
        '
        'TextBox19
        '
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "jfbefnckd", True))
        Me.TextBox19.Location = New System.Drawing.Point(97, 24)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(200, 20)
        Me.TextBox19.TabIndex = 1
        '
        'TextBox20
        '
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "fnied", True))
        Me.TextBox20.Location = New System.Drawing.Point(97, 76)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(200, 20)
        Me.TextBox20.TabIndex = 5
        '
        'TextBox21
        '
        Me.TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "c53sd4fe", True))
        Me.TextBox21.Location = New System.Drawing.Point(97, 102)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(200, 20)
        Me.TextBox21.TabIndex = 7
        '
        'TextBox22
        '
        Me.TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "sdjhdsb6dfknj", True))
        Me.TextBox22.Location = New System.Drawing.Point(97, 128)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(200, 20)
        Me.TextBox22.TabIndex = 9
        '
        'TextBox23
        '
        Me.TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "vw856emf", True))
        Me.TextBox23.Location = New System.Drawing.Point(97, 154)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(200, 20)
        Me.TextBox23.TabIndex = 11
        '
        'TextBox24
        '
        Me.TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "vndavh", True))
        Me.TextBox24.Location = New System.Drawing.Point(97, 180)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(200, 20)
        Me.TextBox24.TabIndex = 13
        '
        'TextBox25
        '
        Me.TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "Explanation", True))
        Me.TextBox25.Location = New System.Drawing.Point(97, 206)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(200, 20)
        Me.TextBox25.TabIndex = 15
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NOGDcgw_BindingSource, "ExamDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker2.Location = New System.Drawing.Point(97, 232)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 17
        '
        'TextBox26
        '
        Me.TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "sfjbef", True))
        Me.TextBox26.Location = New System.Drawing.Point(97, 258)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(200, 20)
        Me.TextBox26.TabIndex = 19
        '
        'TextBox27
        '
        Me.TextBox27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "ebew1eg", True))
        Me.TextBox27.Location = New System.Drawing.Point(97, 284)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(200, 20)
        Me.TextBox27.TabIndex = 21
        '
        'TextBox28
        '
        Me.TextBox28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "ihefhe", True))
        Me.TextBox28.Location = New System.Drawing.Point(97, 310)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(200, 20)
        Me.TextBox28.TabIndex = 23
        '
        'TextBox29
        '
        Me.TextBox29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "eg2vea5fsd", True))
        Me.TextBox29.Location = New System.Drawing.Point(97, 336)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(200, 20)
        Me.TextBox29.TabIndex = 25
        '
        'TextBox30
        '
        Me.TextBox30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "Marks", True))
        Me.TextBox30.Location = New System.Drawing.Point(97, 362)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(200, 20)
        Me.TextBox30.TabIndex = 27
        '
        'TextBox31
        '
        Me.TextBox31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "StudentName", True))
        Me.TextBox31.Location = New System.Drawing.Point(97, 388)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(200, 20)
        Me.TextBox31.TabIndex = 29
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NOGDcgw_BindingSource, "fhbe", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.DateTimePicker3.Location = New System.Drawing.Point(97, 414)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker3.TabIndex = 31
        '
        'TextBox32
        '
        Me.TextBox32.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "dggds", True))
        Me.TextBox32.Location = New System.Drawing.Point(97, 440)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(200, 20)
        Me.TextBox32.TabIndex = 33
        '
        'TextBox33
        '
        Me.TextBox33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "cbdso", True))
        Me.TextBox33.Location = New System.Drawing.Point(97, 466)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(200, 20)
        Me.TextBox33.TabIndex = 35
        '
        'ComboBox29
        '
        Me.ComboBox29.DataSource = Me.GDggBindingSource
        Me.ComboBox29.DisplayMember = "jbbvjbv"
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(34, 62)
        Me.ComboBox29.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(13, 21)
        Me.ComboBox29.TabIndex = 58
        Me.ComboBox29.ValueMember = "cvch"
        '
        'TextBox34
        '
        Me.TextBox34.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DJTooP279LKBindingSource, "KBIPGP54fen", True))
        Me.TextBox34.Location = New System.Drawing.Point(142, 130)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 79
        '
        'TextBox35
        '
        Me.TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "bniingi", True))
        Me.TextBox35.Location = New System.Drawing.Point(392, 280)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 20)
        Me.TextBox35.TabIndex = 78
        '
        'TextBox36
        '
        Me.TextBox36.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "jbsjdbdjf", True))
        Me.TextBox36.Location = New System.Drawing.Point(136, 273)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(100, 20)
        Me.TextBox36.TabIndex = 77
        '
        'TextBox37
        '
        Me.TextBox37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "jfbefnckd", True))
        Me.TextBox37.Location = New System.Drawing.Point(321, 46)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 20)
        Me.TextBox37.TabIndex = 76
        '
        'TextBox38
        '
        Me.TextBox38.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "cvch", True))
        Me.TextBox38.Location = New System.Drawing.Point(342, 108)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 20)
        Me.TextBox38.TabIndex = 66
        '
        'TextBox39
        '
        Me.TextBox39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "jbbvjbv", True))
        Me.TextBox39.Location = New System.Drawing.Point(342, 134)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(100, 20)
        Me.TextBox39.TabIndex = 68
        '
        'TextBox40
        '
        Me.TextBox40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "axhsvhsa", True))
        Me.TextBox40.Location = New System.Drawing.Point(342, 160)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 20)
        Me.TextBox40.TabIndex = 70
        '
        'TextBox41
        '
        Me.TextBox41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "hhdvvh", True))
        Me.TextBox41.Location = New System.Drawing.Point(342, 186)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(100, 20)
        Me.TextBox41.TabIndex = 72
        '
        'TextBox42
        '
        Me.TextBox42.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "vjfbfd", True))
        Me.TextBox42.Location = New System.Drawing.Point(342, 212)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(100, 20)
        Me.TextBox42.TabIndex = 74
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(72, 166)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 20)
        Me.TextBox43.TabIndex = 65
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(72, 209)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 20)
        Me.TextBox44.TabIndex = 64
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(118, 95)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox30.TabIndex = 0
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Gold
        Me.Label85.Location = New System.Drawing.Point(303, 118)
        Me.Label85.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(322, 22)
        Me.Label85.TabIndex = 48
        Me.Label85.Text = "All contacts were imported successfully"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.SlateGray
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.ComboBox12)
        Me.Panel3.Controls.Add(Me.ComboBox13)
        Me.Panel3.Controls.Add(Me.ComboBox14)
        Me.Panel3.Controls.Add(Me.ComboBox15)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.ComboBox8)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.ComboBox9)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.ComboBox10)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.ComboBox11)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.ComboBox6)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.ComboBox7)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(1, 185)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(675, 347)
        Me.Panel3.TabIndex = 298
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Location = New System.Drawing.Point(248, 298)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 43)
        Me.Button1.TabIndex = 180
        Me.Button1.Text = "Add Contacts"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(KBIPGP54fenLabel)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.ComboBox3)
        Me.Panel2.Controls.Add(Me.KBIPGP54fenTextBox)
        Me.Panel2.Controls.Add(BniingiLabel)
        Me.Panel2.Controls.Add(Me.BniingiTextBox)
        Me.Panel2.Controls.Add(JbsjdbdjfLabel)
        Me.Panel2.Controls.Add(Me.JbsjdbdjfTextBox)
        Me.Panel2.Controls.Add(JfbefnckdLabel1)
        Me.Panel2.Controls.Add(Me.JfbefnckdTextBox1)
        Me.Panel2.Controls.Add(Option1Label)
        Me.Panel2.Controls.Add(CvchLabel)
        Me.Panel2.Controls.Add(Me.CvchTextBox)
        Me.Panel2.Controls.Add(JbbvjbvLabel)
        Me.Panel2.Controls.Add(Me.JbbvjbvTextBox)
        Me.Panel2.Controls.Add(AxhsvhsaLabel)
        Me.Panel2.Controls.Add(Me.AxhsvhsaTextBox)
        Me.Panel2.Controls.Add(HhdvvhLabel)
        Me.Panel2.Controls.Add(Me.HhdvvhTextBox)
        Me.Panel2.Controls.Add(VjfbfdLabel)
        Me.Panel2.Controls.Add(Me.VjfbfdTextBox)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.ComboBox2)
        Me.Panel2.Location = New System.Drawing.Point(749, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(10, 10)
        Me.Panel2.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(C9ewIGLabel)
        Me.Panel1.Controls.Add(Me.C9ewIGTextBox)
        Me.Panel1.Controls.Add(WnesdkLabel)
        Me.Panel1.Controls.Add(Me.WnesdkTextBox)
        Me.Panel1.Controls.Add(BdewfwfLabel)
        Me.Panel1.Controls.Add(Me.BdewfwfTextBox)
        Me.Panel1.Controls.Add(EwofiegwLabel)
        Me.Panel1.Controls.Add(Me.EwofiegwTextBox)
        Me.Panel1.Controls.Add(HttgwghLabel)
        Me.Panel1.Controls.Add(Me.HttgwghTextBox)
        Me.Panel1.Controls.Add(IbeivegLabel)
        Me.Panel1.Controls.Add(Me.IbeivegTextBox)
        Me.Panel1.Controls.Add(WbowttLabel)
        Me.Panel1.Controls.Add(Me.WbowttTextBox)
        Me.Panel1.Controls.Add(OoeqfvwLabel)
        Me.Panel1.Controls.Add(Me.OoeqfvwTextBox)
        Me.Panel1.Controls.Add(GbowLabel)
        Me.Panel1.Controls.Add(Me.GbowTextBox)
        Me.Panel1.Controls.Add(VdaiLabel)
        Me.Panel1.Controls.Add(Me.VdaiTextBox)
        Me.Panel1.Controls.Add(VnsoLabel)
        Me.Panel1.Controls.Add(Me.VnsoTextBox)
        Me.Panel1.Controls.Add(BvffdfbLabel)
        Me.Panel1.Controls.Add(Me.BvffdfbDateTimePicker)
        Me.Panel1.Controls.Add(CvdhdvhvLabel)
        Me.Panel1.Controls.Add(Me.CvdhdvhvTextBox)
        Me.Panel1.Controls.Add(JfbefnckdLabel)
        Me.Panel1.Controls.Add(Me.JfbefnckdTextBox)
        Me.Panel1.Controls.Add(CdjhiLabel)
        Me.Panel1.Controls.Add(FniedLabel)
        Me.Panel1.Controls.Add(Me.FniedTextBox)
        Me.Panel1.Controls.Add(C53sd4feLabel)
        Me.Panel1.Controls.Add(Me.C53sd4feTextBox)
        Me.Panel1.Controls.Add(Sdjhdsb6dfknjLabel)
        Me.Panel1.Controls.Add(Me.Sdjhdsb6dfknjTextBox)
        Me.Panel1.Controls.Add(Vw856emfLabel)
        Me.Panel1.Controls.Add(Me.Vw856emfTextBox)
        Me.Panel1.Controls.Add(VndavhLabel)
        Me.Panel1.Controls.Add(Me.VndavhTextBox)
        Me.Panel1.Controls.Add(ExplanationLabel)
        Me.Panel1.Controls.Add(Me.ExplanationTextBox)
        Me.Panel1.Controls.Add(ExamDateLabel)
        Me.Panel1.Controls.Add(Me.ExamDateDateTimePicker)
        Me.Panel1.Controls.Add(SfjbefLabel)
        Me.Panel1.Controls.Add(Me.SfjbefTextBox)
        Me.Panel1.Controls.Add(Ebew1egLabel)
        Me.Panel1.Controls.Add(Me.Ebew1egTextBox)
        Me.Panel1.Controls.Add(IhefheLabel)
        Me.Panel1.Controls.Add(Me.IhefheTextBox)
        Me.Panel1.Controls.Add(Eg2vea5fsdLabel)
        Me.Panel1.Controls.Add(Me.Eg2vea5fsdTextBox)
        Me.Panel1.Controls.Add(MarksLabel)
        Me.Panel1.Controls.Add(Me.MarksTextBox)
        Me.Panel1.Controls.Add(StudentNameLabel)
        Me.Panel1.Controls.Add(Me.StudentNameTextBox)
        Me.Panel1.Controls.Add(FhbeLabel)
        Me.Panel1.Controls.Add(Me.FhbeDateTimePicker)
        Me.Panel1.Controls.Add(DggdsLabel)
        Me.Panel1.Controls.Add(Me.DggdsTextBox)
        Me.Panel1.Controls.Add(CbdsoLabel)
        Me.Panel1.Controls.Add(Me.CbdsoTextBox)
        Me.Panel1.Location = New System.Drawing.Point(42, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(11, 11)
        Me.Panel1.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(361, 434)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 63
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.GPT1257jwpsenBindingSource
        Me.ComboBox1.DisplayMember = "bvoof164"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(441, 410)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 62
        Me.ComboBox1.ValueMember = "Dhek78bnID"
        '
        'C9ewIGTextBox
        '
        Me.C9ewIGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "c9ewIG", True))
        Me.C9ewIGTextBox.Location = New System.Drawing.Point(422, 40)
        Me.C9ewIGTextBox.Name = "C9ewIGTextBox"
        Me.C9ewIGTextBox.Size = New System.Drawing.Size(200, 20)
        Me.C9ewIGTextBox.TabIndex = 37
        '
        'WnesdkTextBox
        '
        Me.WnesdkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "Wnesdk", True))
        Me.WnesdkTextBox.Location = New System.Drawing.Point(422, 66)
        Me.WnesdkTextBox.Name = "WnesdkTextBox"
        Me.WnesdkTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WnesdkTextBox.TabIndex = 39
        '
        'BdewfwfTextBox
        '
        Me.BdewfwfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "Bdewfwf", True))
        Me.BdewfwfTextBox.Location = New System.Drawing.Point(422, 92)
        Me.BdewfwfTextBox.Name = "BdewfwfTextBox"
        Me.BdewfwfTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BdewfwfTextBox.TabIndex = 41
        '
        'EwofiegwTextBox
        '
        Me.EwofiegwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ewofiegw", True))
        Me.EwofiegwTextBox.Location = New System.Drawing.Point(422, 118)
        Me.EwofiegwTextBox.Name = "EwofiegwTextBox"
        Me.EwofiegwTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EwofiegwTextBox.TabIndex = 43
        '
        'HttgwghTextBox
        '
        Me.HttgwghTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "httgwgh", True))
        Me.HttgwghTextBox.Location = New System.Drawing.Point(422, 144)
        Me.HttgwghTextBox.Name = "HttgwghTextBox"
        Me.HttgwghTextBox.Size = New System.Drawing.Size(200, 20)
        Me.HttgwghTextBox.TabIndex = 45
        '
        'IbeivegTextBox
        '
        Me.IbeivegTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ibeiveg", True))
        Me.IbeivegTextBox.Location = New System.Drawing.Point(422, 170)
        Me.IbeivegTextBox.Name = "IbeivegTextBox"
        Me.IbeivegTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IbeivegTextBox.TabIndex = 47
        '
        'WbowttTextBox
        '
        Me.WbowttTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "wbowtt", True))
        Me.WbowttTextBox.Location = New System.Drawing.Point(422, 196)
        Me.WbowttTextBox.Name = "WbowttTextBox"
        Me.WbowttTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WbowttTextBox.TabIndex = 49
        '
        'OoeqfvwTextBox
        '
        Me.OoeqfvwTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "ooeqfvw", True))
        Me.OoeqfvwTextBox.Location = New System.Drawing.Point(422, 222)
        Me.OoeqfvwTextBox.Name = "OoeqfvwTextBox"
        Me.OoeqfvwTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OoeqfvwTextBox.TabIndex = 51
        '
        'GbowTextBox
        '
        Me.GbowTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "gbow", True))
        Me.GbowTextBox.Location = New System.Drawing.Point(422, 248)
        Me.GbowTextBox.Name = "GbowTextBox"
        Me.GbowTextBox.Size = New System.Drawing.Size(200, 20)
        Me.GbowTextBox.TabIndex = 53
        '
        'VdaiTextBox
        '
        Me.VdaiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "vdai", True))
        Me.VdaiTextBox.Location = New System.Drawing.Point(422, 274)
        Me.VdaiTextBox.Name = "VdaiTextBox"
        Me.VdaiTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VdaiTextBox.TabIndex = 55
        '
        'VnsoTextBox
        '
        Me.VnsoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "vnso", True))
        Me.VnsoTextBox.Location = New System.Drawing.Point(422, 300)
        Me.VnsoTextBox.Name = "VnsoTextBox"
        Me.VnsoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VnsoTextBox.TabIndex = 57
        '
        'BvffdfbDateTimePicker
        '
        Me.BvffdfbDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OhfeiBindingSource, "bvffdfb", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.BvffdfbDateTimePicker.Location = New System.Drawing.Point(422, 326)
        Me.BvffdfbDateTimePicker.Name = "BvffdfbDateTimePicker"
        Me.BvffdfbDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.BvffdfbDateTimePicker.TabIndex = 59
        '
        'CvdhdvhvTextBox
        '
        Me.CvdhdvhvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "cvdhdvhv", True))
        Me.CvdhdvhvTextBox.Location = New System.Drawing.Point(422, 352)
        Me.CvdhdvhvTextBox.Name = "CvdhdvhvTextBox"
        Me.CvdhdvhvTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CvdhdvhvTextBox.TabIndex = 61
        '
        'JfbefnckdTextBox
        '
        Me.JfbefnckdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "jfbefnckd", True))
        Me.JfbefnckdTextBox.Location = New System.Drawing.Point(97, 24)
        Me.JfbefnckdTextBox.Name = "JfbefnckdTextBox"
        Me.JfbefnckdTextBox.Size = New System.Drawing.Size(200, 20)
        Me.JfbefnckdTextBox.TabIndex = 1
        '
        'FniedTextBox
        '
        Me.FniedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "fnied", True))
        Me.FniedTextBox.Location = New System.Drawing.Point(97, 76)
        Me.FniedTextBox.Name = "FniedTextBox"
        Me.FniedTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FniedTextBox.TabIndex = 5
        '
        'C53sd4feTextBox
        '
        Me.C53sd4feTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "c53sd4fe", True))
        Me.C53sd4feTextBox.Location = New System.Drawing.Point(97, 102)
        Me.C53sd4feTextBox.Name = "C53sd4feTextBox"
        Me.C53sd4feTextBox.Size = New System.Drawing.Size(200, 20)
        Me.C53sd4feTextBox.TabIndex = 7
        '
        'Sdjhdsb6dfknjTextBox
        '
        Me.Sdjhdsb6dfknjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "sdjhdsb6dfknj", True))
        Me.Sdjhdsb6dfknjTextBox.Location = New System.Drawing.Point(97, 128)
        Me.Sdjhdsb6dfknjTextBox.Name = "Sdjhdsb6dfknjTextBox"
        Me.Sdjhdsb6dfknjTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Sdjhdsb6dfknjTextBox.TabIndex = 9
        '
        'Vw856emfTextBox
        '
        Me.Vw856emfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "vw856emf", True))
        Me.Vw856emfTextBox.Location = New System.Drawing.Point(97, 154)
        Me.Vw856emfTextBox.Name = "Vw856emfTextBox"
        Me.Vw856emfTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Vw856emfTextBox.TabIndex = 11
        '
        'VndavhTextBox
        '
        Me.VndavhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "vndavh", True))
        Me.VndavhTextBox.Location = New System.Drawing.Point(97, 180)
        Me.VndavhTextBox.Name = "VndavhTextBox"
        Me.VndavhTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VndavhTextBox.TabIndex = 13
        '
        'ExplanationTextBox
        '
        Me.ExplanationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "Explanation", True))
        Me.ExplanationTextBox.Location = New System.Drawing.Point(97, 206)
        Me.ExplanationTextBox.Name = "ExplanationTextBox"
        Me.ExplanationTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ExplanationTextBox.TabIndex = 15
        '
        'ExamDateDateTimePicker
        '
        Me.ExamDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NOGDcgw_BindingSource, "ExamDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.ExamDateDateTimePicker.Location = New System.Drawing.Point(97, 232)
        Me.ExamDateDateTimePicker.Name = "ExamDateDateTimePicker"
        Me.ExamDateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.ExamDateDateTimePicker.TabIndex = 17
        '
        'SfjbefTextBox
        '
        Me.SfjbefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "sfjbef", True))
        Me.SfjbefTextBox.Location = New System.Drawing.Point(97, 258)
        Me.SfjbefTextBox.Name = "SfjbefTextBox"
        Me.SfjbefTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SfjbefTextBox.TabIndex = 19
        '
        'Ebew1egTextBox
        '
        Me.Ebew1egTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "ebew1eg", True))
        Me.Ebew1egTextBox.Location = New System.Drawing.Point(97, 284)
        Me.Ebew1egTextBox.Name = "Ebew1egTextBox"
        Me.Ebew1egTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Ebew1egTextBox.TabIndex = 21
        '
        'IhefheTextBox
        '
        Me.IhefheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "ihefhe", True))
        Me.IhefheTextBox.Location = New System.Drawing.Point(97, 310)
        Me.IhefheTextBox.Name = "IhefheTextBox"
        Me.IhefheTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IhefheTextBox.TabIndex = 23
        '
        'Eg2vea5fsdTextBox
        '
        Me.Eg2vea5fsdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "eg2vea5fsd", True))
        Me.Eg2vea5fsdTextBox.Location = New System.Drawing.Point(97, 336)
        Me.Eg2vea5fsdTextBox.Name = "Eg2vea5fsdTextBox"
        Me.Eg2vea5fsdTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Eg2vea5fsdTextBox.TabIndex = 25
        '
        'MarksTextBox
        '
        Me.MarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "Marks", True))
        Me.MarksTextBox.Location = New System.Drawing.Point(97, 362)
        Me.MarksTextBox.Name = "MarksTextBox"
        Me.MarksTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MarksTextBox.TabIndex = 27
        '
        'StudentNameTextBox
        '
        Me.StudentNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "StudentName", True))
        Me.StudentNameTextBox.Location = New System.Drawing.Point(97, 388)
        Me.StudentNameTextBox.Name = "StudentNameTextBox"
        Me.StudentNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.StudentNameTextBox.TabIndex = 29
        '
        'FhbeDateTimePicker
        '
        Me.FhbeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.NOGDcgw_BindingSource, "fhbe", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.FhbeDateTimePicker.Location = New System.Drawing.Point(97, 414)
        Me.FhbeDateTimePicker.Name = "FhbeDateTimePicker"
        Me.FhbeDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.FhbeDateTimePicker.TabIndex = 31
        '
        'DggdsTextBox
        '
        Me.DggdsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "dggds", True))
        Me.DggdsTextBox.Location = New System.Drawing.Point(97, 440)
        Me.DggdsTextBox.Name = "DggdsTextBox"
        Me.DggdsTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DggdsTextBox.TabIndex = 33
        '
        'CbdsoTextBox
        '
        Me.CbdsoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "cbdso", True))
        Me.CbdsoTextBox.Location = New System.Drawing.Point(97, 466)
        Me.CbdsoTextBox.Name = "CbdsoTextBox"
        Me.CbdsoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CbdsoTextBox.TabIndex = 35
        '
        'ComboBox3
        '
        Me.ComboBox3.DataSource = Me.GDggBindingSource
        Me.ComboBox3.DisplayMember = "jbbvjbv"
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(34, 62)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(13, 21)
        Me.ComboBox3.TabIndex = 58
        Me.ComboBox3.ValueMember = "cvch"
        '
        'KBIPGP54fenTextBox
        '
        Me.KBIPGP54fenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DJTooP279LKBindingSource, "KBIPGP54fen", True))
        Me.KBIPGP54fenTextBox.Location = New System.Drawing.Point(142, 130)
        Me.KBIPGP54fenTextBox.Name = "KBIPGP54fenTextBox"
        Me.KBIPGP54fenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KBIPGP54fenTextBox.TabIndex = 79
        '
        'BniingiTextBox
        '
        Me.BniingiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "bniingi", True))
        Me.BniingiTextBox.Location = New System.Drawing.Point(392, 280)
        Me.BniingiTextBox.Name = "BniingiTextBox"
        Me.BniingiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BniingiTextBox.TabIndex = 78
        '
        'JbsjdbdjfTextBox
        '
        Me.JbsjdbdjfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OhfeiBindingSource, "jbsjdbdjf", True))
        Me.JbsjdbdjfTextBox.Location = New System.Drawing.Point(136, 273)
        Me.JbsjdbdjfTextBox.Name = "JbsjdbdjfTextBox"
        Me.JbsjdbdjfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JbsjdbdjfTextBox.TabIndex = 77
        '
        'JfbefnckdTextBox1
        '
        Me.JfbefnckdTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NOGDcgw_BindingSource, "jfbefnckd", True))
        Me.JfbefnckdTextBox1.Location = New System.Drawing.Point(321, 46)
        Me.JfbefnckdTextBox1.Name = "JfbefnckdTextBox1"
        Me.JfbefnckdTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.JfbefnckdTextBox1.TabIndex = 76
        '
        'CvchTextBox
        '
        Me.CvchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "cvch", True))
        Me.CvchTextBox.Location = New System.Drawing.Point(342, 108)
        Me.CvchTextBox.Name = "CvchTextBox"
        Me.CvchTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CvchTextBox.TabIndex = 66
        '
        'JbbvjbvTextBox
        '
        Me.JbbvjbvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "jbbvjbv", True))
        Me.JbbvjbvTextBox.Location = New System.Drawing.Point(342, 134)
        Me.JbbvjbvTextBox.Name = "JbbvjbvTextBox"
        Me.JbbvjbvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JbbvjbvTextBox.TabIndex = 68
        '
        'AxhsvhsaTextBox
        '
        Me.AxhsvhsaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "axhsvhsa", True))
        Me.AxhsvhsaTextBox.Location = New System.Drawing.Point(342, 160)
        Me.AxhsvhsaTextBox.Name = "AxhsvhsaTextBox"
        Me.AxhsvhsaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AxhsvhsaTextBox.TabIndex = 70
        '
        'HhdvvhTextBox
        '
        Me.HhdvvhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "hhdvvh", True))
        Me.HhdvvhTextBox.Location = New System.Drawing.Point(342, 186)
        Me.HhdvvhTextBox.Name = "HhdvvhTextBox"
        Me.HhdvvhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HhdvvhTextBox.TabIndex = 72
        '
        'VjfbfdTextBox
        '
        Me.VjfbfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GDggBindingSource, "vjfbfd", True))
        Me.VjfbfdTextBox.Location = New System.Drawing.Point(342, 212)
        Me.VjfbfdTextBox.Name = "VjfbfdTextBox"
        Me.VjfbfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VjfbfdTextBox.TabIndex = 74
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(72, 166)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 65
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(72, 209)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 64
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(118, 95)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(352, 220)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 18)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Column 9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(352, 177)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 18)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Column 8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(352, 129)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 18)
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Column 7"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox12.Location = New System.Drawing.Point(451, 130)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox12.TabIndex = 29
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox13.Location = New System.Drawing.Point(454, 174)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox13.TabIndex = 27
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox14.Location = New System.Drawing.Point(454, 214)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox14.TabIndex = 25
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox15.Location = New System.Drawing.Point(451, 256)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox15.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gold
        Me.Label19.Location = New System.Drawing.Point(188, 40)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(401, 22)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Modify the type of data in each column if required"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gold
        Me.Label18.Location = New System.Drawing.Point(154, 6)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(477, 22)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Given below is the standard format of data in each column."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(350, 261)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 18)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Column 10"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox8.Location = New System.Drawing.Point(110, 166)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox8.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(11, 170)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 18)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Column 3"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox9.Location = New System.Drawing.Point(110, 208)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox9.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(11, 212)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 18)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Column 4"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox10.Location = New System.Drawing.Point(110, 254)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox10.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.Window
        Me.Label7.Location = New System.Drawing.Point(14, 254)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 18)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Column 5"
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox11.Location = New System.Drawing.Point(451, 78)
        Me.ComboBox11.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox11.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(350, 82)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Column 6"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox6.Location = New System.Drawing.Point(109, 79)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox6.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(11, 81)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Column 1"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Contact Name", "Nick name", "Relation", "Contact No 1", "Contact No. 2", "Office No.", "Res. No.", "Address", "E-mail ID", "Date of Birth"})
        Me.ComboBox7.Location = New System.Drawing.Point(110, 124)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(199, 26)
        Me.ComboBox7.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(14, 126)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Column 2"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel10.Controls.Add(Me.PictureBox3)
        Me.Panel10.Controls.Add(Me.Button3)
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.Panel6)
        Me.Panel10.Controls.Add(Me.PictureBox1)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.PnlSbColmn)
        Me.Panel10.Location = New System.Drawing.Point(1, 38)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(248, 535)
        Me.Panel10.TabIndex = 297
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button3.Location = New System.Drawing.Point(24, 251)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(169, 37)
        Me.Button3.TabIndex = 185
        Me.Button3.Text = "View Contacts"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button4.Location = New System.Drawing.Point(24, 296)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(169, 37)
        Me.Button4.TabIndex = 184
        Me.Button4.Text = "Import contacts"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.VENqsalIDTextBox)
        Me.Panel6.Controls.Add(Me.ComboBox19)
        Me.Panel6.Controls.Add(Me.TextBox5)
        Me.Panel6.Controls.Add(Me.TextBox4)
        Me.Panel6.Location = New System.Drawing.Point(71, 293)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 10)
        Me.Panel6.TabIndex = 180
        '
        'ComboBox19
        '
        Me.ComboBox19.DataSource = Me.GDggBindingSource
        Me.ComboBox19.DisplayMember = "cvch"
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(19, 22)
        Me.ComboBox19.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox19.TabIndex = 167
        Me.ComboBox19.ValueMember = "axhsvhsa"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(148, 5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 6
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(148, 33)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Office_Customer_Male_Light_icon
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(266, 245)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 166
        Me.PictureBox1.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(BjcbjbfjLabel)
        Me.Panel11.Controls.Add(Me.TextBox71)
        Me.Panel11.Controls.Add(Label20)
        Me.Panel11.Controls.Add(Me.ComboBox22)
        Me.Panel11.Controls.Add(Me.ComboBox23)
        Me.Panel11.Controls.Add(Me.BjcbjbfjTextBox)
        Me.Panel11.Controls.Add(Label21)
        Me.Panel11.Controls.Add(Me.TextBox76)
        Me.Panel11.Controls.Add(Label22)
        Me.Panel11.Controls.Add(Me.TextBox77)
        Me.Panel11.Controls.Add(Label23)
        Me.Panel11.Controls.Add(Me.TextBox78)
        Me.Panel11.Controls.Add(Bfj26elfnLabel)
        Me.Panel11.Controls.Add(Me.TextBox79)
        Me.Panel11.Controls.Add(Bvoof164Label)
        Me.Panel11.Controls.Add(Me.Bvoof164TextBox)
        Me.Panel11.Controls.Add(Me.pnlCon)
        Me.Panel11.Controls.Add(Me.ComboBox24)
        Me.Panel11.Controls.Add(Me.ComboBox25)
        Me.Panel11.Controls.Add(Me.txtN)
        Me.Panel11.Controls.Add(Me.ComboBox26)
        Me.Panel11.Controls.Add(Me.txtCn)
        Me.Panel11.Controls.Add(Me.ComboBox27)
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel13)
        Me.Panel11.Controls.Add(Me.Panel14)
        Me.Panel11.Controls.Add(Me.Panel15)
        Me.Panel11.Location = New System.Drawing.Point(24, 26)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(10, 10)
        Me.Panel11.TabIndex = 165
        '
        'TextBox71
        '
        Me.TextBox71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Dhek78bnID", True))
        Me.TextBox71.Location = New System.Drawing.Point(53, 85)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(76, 20)
        Me.TextBox71.TabIndex = 163
        '
        'ComboBox22
        '
        Me.ComboBox22.DisplayMember = "bqetbdf"
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(185, 275)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox22.TabIndex = 147
        Me.ComboBox22.ValueMember = "vfvf"
        '
        'ComboBox23
        '
        Me.ComboBox23.DataSource = Me.GPT1257jwpsenBindingSource
        Me.ComboBox23.DisplayMember = "bvoof164"
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(43, 319)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(145, 21)
        Me.ComboBox23.TabIndex = 157
        Me.ComboBox23.ValueMember = "Dhek78bnID"
        '
        'BjcbjbfjTextBox
        '
        Me.BjcbjbfjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjcbjbfj", True))
        Me.BjcbjbfjTextBox.Location = New System.Drawing.Point(94, 48)
        Me.BjcbjbfjTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.BjcbjbfjTextBox.Name = "BjcbjbfjTextBox"
        Me.BjcbjbfjTextBox.Size = New System.Drawing.Size(76, 20)
        Me.BjcbjbfjTextBox.TabIndex = 164
        '
        'TextBox76
        '
        Me.TextBox76.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfvvfh", True))
        Me.TextBox76.Location = New System.Drawing.Point(106, 205)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(100, 20)
        Me.TextBox76.TabIndex = 162
        '
        'TextBox77
        '
        Me.TextBox77.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjdbfjdf", True))
        Me.TextBox77.Location = New System.Drawing.Point(106, 163)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(100, 20)
        Me.TextBox77.TabIndex = 161
        '
        'TextBox78
        '
        Me.TextBox78.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "dnkbg", True))
        Me.TextBox78.Location = New System.Drawing.Point(88, 132)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(100, 20)
        Me.TextBox78.TabIndex = 160
        '
        'TextBox79
        '
        Me.TextBox79.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfj26elfn", True))
        Me.TextBox79.Location = New System.Drawing.Point(231, 49)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(100, 20)
        Me.TextBox79.TabIndex = 159
        '
        'Bvoof164TextBox
        '
        Me.Bvoof164TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bvoof164", True))
        Me.Bvoof164TextBox.Location = New System.Drawing.Point(250, 71)
        Me.Bvoof164TextBox.Name = "Bvoof164TextBox"
        Me.Bvoof164TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Bvoof164TextBox.TabIndex = 158
        '
        'pnlCon
        '
        Me.pnlCon.Controls.Add(Label24)
        Me.pnlCon.Controls.Add(Me.TextBox80)
        Me.pnlCon.Controls.Add(Label25)
        Me.pnlCon.Controls.Add(Me.TextBox81)
        Me.pnlCon.Controls.Add(Label26)
        Me.pnlCon.Controls.Add(Me.TextBox82)
        Me.pnlCon.Controls.Add(Label27)
        Me.pnlCon.Controls.Add(Me.TextBox83)
        Me.pnlCon.Controls.Add(Label28)
        Me.pnlCon.Controls.Add(Me.TextBox84)
        Me.pnlCon.Controls.Add(Label29)
        Me.pnlCon.Controls.Add(Me.TextBox85)
        Me.pnlCon.Controls.Add(Label30)
        Me.pnlCon.Controls.Add(Me.TextBox86)
        Me.pnlCon.Controls.Add(Label31)
        Me.pnlCon.Controls.Add(Me.TextBox87)
        Me.pnlCon.Controls.Add(Label32)
        Me.pnlCon.Controls.Add(Me.TextBox88)
        Me.pnlCon.Controls.Add(Label33)
        Me.pnlCon.Controls.Add(Me.TextBox89)
        Me.pnlCon.Controls.Add(Label34)
        Me.pnlCon.Controls.Add(Me.TextBox90)
        Me.pnlCon.Controls.Add(Label35)
        Me.pnlCon.Controls.Add(Me.TextBox91)
        Me.pnlCon.Controls.Add(Label36)
        Me.pnlCon.Controls.Add(Me.TextBox92)
        Me.pnlCon.Controls.Add(Label37)
        Me.pnlCon.Controls.Add(Me.TextBox93)
        Me.pnlCon.Controls.Add(Label38)
        Me.pnlCon.Controls.Add(Me.TextBox94)
        Me.pnlCon.Controls.Add(Label39)
        Me.pnlCon.Controls.Add(Me.TextBox95)
        Me.pnlCon.Controls.Add(Label40)
    End Sub


End Class
