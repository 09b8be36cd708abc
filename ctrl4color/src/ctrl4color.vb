''' <summary>
''' Shows a resistor's color bands as a strip of five picture boxes, each paired with a label that
''' has the same trailing digit. Each MP4color setter stores its index in pic4color and calls
''' LScolorINDEX, which turns the index into a back color and a kanji color name. MP5colorMODE and
''' MPSETUMEI both go through setCOLORmode, which shows or hides the fifth band, resizes panTIKOUKI
''' and sets the note in lbltyui. MPdispMOJI toggles the name labels and the control's width. Both
''' MPdispMOJI and setCOLORmode set labColor5's visibility, so the property set last decides it.
''' </summary>
Public Class ctrl4color
    Dim bln5mode As Boolean
    Dim blnSETUMEI As Boolean
    ''' <summary>
    ''' The upper bound of 4 gives five slots, 0 to 4, for bands 1 to 5; the fifth value is kept
    ''' even while that band is hidden.
    ''' </summary>
    Dim pic4color(4) As Integer
    Dim blndisMOJI As Boolean

    Public Property MPSETUMEI() As Boolean
        Get
            MPSETUMEI = blnSETUMEI
        End Get
        Set(ByVal value As Boolean)
            blnSETUMEI = value
            setCOLORmode()
        End Set
    End Property

    Public Property MP5colorMODE() As Boolean
        Get
            MP5colorMODE = bln5mode
        End Get
        Set(ByVal value As Boolean)
            bln5mode = value
            setCOLORmode()
        End Set
    End Property

    ''' <summary>
    ''' Four-band mode hides the fifth picture and label and narrows panTIKOUKI to 70. Five-band
    ''' mode shows them, widens it to 85 and lets labColor5 follow the name setting. With MPSETUMEI
    ''' on, lbltyui says the last band (4th or 5th) is a fixed color unrelated to the resistance
    ''' value.
    ''' </summary>
    Private Sub setCOLORmode()
        If bln5mode = False Then
            PIC4_color5.Visible = False
            panTIKOUKI.Width = 70
            labColor5.Visible = False
            If blnSETUMEI Then
                lbltyui.Text = "第4色は抵抗値には関係ないため" & vbCrLf & "固定色としています。"
                lbltyui.Visible = True
            Else
                lbltyui.Visible = False
            End If
        Else
            PIC4_color5.Visible = True
            panTIKOUKI.Width = 85
            labColor5.Visible = blndisMOJI
            If blnSETUMEI Then
                lbltyui.Text = "第5色は抵抗値には関係ないため" & vbCrLf & "固定色としています。"
                lbltyui.Visible = True
            Else
                lbltyui.Visible = False
            End If
        End If
    End Sub

    Private Sub LScolorINDEX(ByVal colorINDEX As Integer, ByVal picOBJECT As Object)
        Dim pic As PictureBox
        Dim lab As Label
        pic = DirectCast(picOBJECT, PictureBox)
        Dim stlet As String
        ' The label is found from the picture's last name character, so PIC4_color3 pairs with
        ' labColor3; renaming either control breaks the pairing.
        stlet = Microsoft.VisualBasic.Right(pic.Name, 1)
        lab = DirectCast(Me.Controls("labColor" & stlet), Label)

        ' An index not listed below leaves the picture and label unchanged.
        Select Case colorINDEX
            ' -99 marks an unset band with a pale background and an empty label; the constructor
            ' starts all five bands here.
            Case -99
                pic.BackColor = Color.MistyRose
                lab.Text = Nothing
            Case 0
                pic.BackColor = Color.Black
                lab.Text = "黒"
            Case 1
                pic.BackColor = Color.SaddleBrown
                lab.Text = "茶"
            Case 2
                pic.BackColor = Color.Red
                lab.Text = "赤"
            Case 3
                pic.BackColor = Color.Orange
                lab.Text = "橙"
            Case 4
                pic.BackColor = Color.Yellow
                lab.Text = "黄"
            Case 5
                pic.BackColor = Color.Green
                lab.Text = "緑"
            Case 6
                pic.BackColor = Color.Blue
                lab.Text = "青"
            Case 7
                pic.BackColor = Color.Purple
                lab.Text = "紫"
            Case 8
                pic.BackColor = Color.Gray
                lab.Text = "灰"
            Case 9
                pic.BackColor = Color.White
                lab.Text = "白"
            ' Gold and silver each accept two indices: 10 or -1, and 11 or -2.
            Case 10, -1
                pic.BackColor = Color.Gold
                lab.Text = "金"
            Case 11, -2
                pic.BackColor = Color.Silver
                lab.Text = "銀"
            ' 99 reuses gold but labels the band with a circle instead of a color name.
            Case 99
                pic.BackColor = Color.Gold
                lab.Text = "○"
        End Select

    End Sub


    Public Property MP4color1() As Integer
        Get
            MP4color1 = pic4color(0)
        End Get
        Set(ByVal value As Integer)
            pic4color(0) = value
            LScolorINDEX(value, PIC4_color1)
        End Set
    End Property
    Public Property MP4color2() As Integer
        Get
            MP4color2 = pic4color(1)
        End Get
        Set(ByVal value As Integer)
            pic4color(1) = value
            LScolorINDEX(value, PIC4_color2)
        End Set
    End Property
    Public Property MP4color3() As Integer
        Get
            MP4color3 = pic4color(2)
        End Get
        Set(ByVal value As Integer)
            pic4color(2) = value
            LScolorINDEX(value, PIC4_color3)
        End Set
    End Property
    Public Property MP4color4() As Integer
        Get
            MP4color4 = pic4color(3)
        End Get
        Set(ByVal value As Integer)
            pic4color(3) = value
            LScolorINDEX(value, PIC4_color4)
        End Set
    End Property

    Public Property MP4color5() As Integer
        Get
            MP4color5 = pic4color(4)
        End Get
        Set(ByVal value As Integer)
            pic4color(4) = value
            LScolorINDEX(value, PIC4_color5)
        End Set
    End Property

    Public Property MPdispMOJI() As Boolean
        Get
            MPdispMOJI = blndisMOJI
        End Get
        Set(ByVal value As Boolean)
            blndisMOJI = value
            labColor1.Visible = blndisMOJI
            labColor2.Visible = blndisMOJI
            labColor3.Visible = blndisMOJI
            labColor4.Visible = blndisMOJI
            ' labColor5 shows only if five-band mode is already on when this runs.
            labColor5.Visible = blndisMOJI And bln5mode
            ' The control is 250 wide with names shown and 95 without.
            If blndisMOJI Then
                Me.Width = 250
            Else
                Me.Width = 95
            End If
        End Set
    End Property

    Private Sub ctrl4color_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        MP4color1 = -99
        MP4color2 = -99
        MP4color3 = -99
        MP4color4 = -99
        MP4color5 = -99
        ' Order matters here: bln5mode is still False when this runs, so labColor5 is hidden at
        ' first. The MP5colorMODE call that follows then shows it through setCOLORmode.
        MPdispMOJI = True
        ' The fifth label shows only when both the names and the fifth band are on.
        MP5colorMODE = True
    End Sub

End Class
