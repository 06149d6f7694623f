<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。    
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GradientButton1 = New WindowsApplication1.GradientButton()
        Me.GradientButton2 = New WindowsApplication1.GradientButton()
        Me.GradientButton3 = New WindowsApplication1.GradientButton()
        Me.GradientButton4 = New WindowsApplication1.GradientButton()
        Me.GradientButton5 = New WindowsApplication1.GradientButton()
        Me.GradientButton6 = New WindowsApplication1.GradientButton()
        Me.GradientButton7 = New WindowsApplication1.GradientButton()
        Me.GradientButton8 = New WindowsApplication1.GradientButton()
        Me.GB9 = New WindowsApplication1.GradientButton()
        Me.GradientButton9 = New WindowsApplication1.GradientButton()
        Me.GradientButton10 = New WindowsApplication1.GradientButton()
        Me.GradientButton11 = New WindowsApplication1.GradientButton()
        Me.GradientButton12 = New WindowsApplication1.GradientButton()
        Me.GradientButton13 = New WindowsApplication1.GradientButton()
        Me.GradientButton16 = New WindowsApplication1.GradientButton()
        Me.GradientButton15 = New WindowsApplication1.GradientButton()
        Me.GradientButton14 = New WindowsApplication1.GradientButton()
        Me.GradientButton17 = New WindowsApplication1.GradientButton()
        Me.GradientButton18 = New WindowsApplication1.GradientButton()
        Me.GradientButton19 = New WindowsApplication1.GradientButton()
        Me.GradientButton20 = New WindowsApplication1.GradientButton()
        Me.GradientButton21 = New WindowsApplication1.GradientButton()
        Me.GradientButton22 = New WindowsApplication1.GradientButton()
        Me.GradientButton23 = New WindowsApplication1.GradientButton()
        Me.GradientButton24 = New WindowsApplication1.GradientButton()
        Me.GradientButton25 = New WindowsApplication1.GradientButton()
        Me.GradientButton26 = New WindowsApplication1.GradientButton()
        Me.GradientButton27 = New WindowsApplication1.GradientButton()
        Me.GradientButton28 = New WindowsApplication1.GradientButton()
        Me.GradientButton29 = New WindowsApplication1.GradientButton()
        Me.GradientButton30 = New WindowsApplication1.GradientButton()
        Me.GradientButton31 = New WindowsApplication1.GradientButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GradientButton32 = New WindowsApplication1.GradientButton()
        Me.SuspendLayout()
        '
        'GradientButton1
        '
        Me.GradientButton1.All = 20
        Me.GradientButton1.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton1.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton1.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton1.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton1.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton1.CenterPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton1.CenterPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton1.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton1.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton1.Font = New System.Drawing.Font("微软雅黑", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton1.ForeColor = System.Drawing.Color.Black
        Me.GradientButton1.Image = Nothing
        Me.GradientButton1.ImageAnimation = False
        Me.GradientButton1.ImageLocationX = 30
        Me.GradientButton1.ImageLocationY = 5
        Me.GradientButton1.ImageRotationAngle = CType(0, Short)
        Me.GradientButton1.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton1.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton1.LL = 20
        Me.GradientButton1.Location = New System.Drawing.Point(2, 1)
        Me.GradientButton1.LR = 20
        Me.GradientButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton1.Name = "GradientButton1"
        Me.GradientButton1.Position = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GradientButton1.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton1.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton1.TabIndex = 40
        Me.GradientButton1.Text = "雕刻"
        Me.GradientButton1.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton1.UL = 20
        Me.GradientButton1.UR = 20
        '
        'GradientButton2
        '
        Me.GradientButton2.All = 15
        Me.GradientButton2.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton2.ButtonGradientColor1 = System.Drawing.Color.Yellow
        Me.GradientButton2.ButtonGradientColor2 = System.Drawing.Color.Yellow
        Me.GradientButton2.ButtonGradientColor3 = System.Drawing.Color.Red
        Me.GradientButton2.CenterPointX = New Decimal(New Integer() {100, 0, 0, 0})
        Me.GradientButton2.CenterPointY = New Decimal(New Integer() {20, 0, 0, 0})
        Me.GradientButton2.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton2.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton2.Image = CType(resources.GetObject("GradientButton2.Image"), System.Drawing.Image)
        Me.GradientButton2.ImageAnimation = False
        Me.GradientButton2.ImageLocationX = 9
        Me.GradientButton2.ImageLocationY = 5
        Me.GradientButton2.ImageRotationAngle = CType(0, Short)
        Me.GradientButton2.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton2.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton2.LL = 15
        Me.GradientButton2.Location = New System.Drawing.Point(210, 58)
        Me.GradientButton2.LR = 15
        Me.GradientButton2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton2.Name = "GradientButton2"
        Me.GradientButton2.Position = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.GradientButton2.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton2.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton2.TabIndex = 4
        Me.GradientButton2.Text = "按钮2"
        Me.GradientButton2.TextStyle = WindowsApplication1.GradientButton.Text_Style.Hulun
        Me.GradientButton2.UL = 15
        Me.GradientButton2.UR = 15
        '
        'GradientButton3
        '
        Me.GradientButton3.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton3.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton3.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton3.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton3.CenterPointX = New Decimal(New Integer() {40, 0, 0, 0})
        Me.GradientButton3.CenterPointY = New Decimal(New Integer() {40, 0, 0, 0})
        Me.GradientButton3.FocusPointX = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton3.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton3.Image = CType(resources.GetObject("GradientButton3.Image"), System.Drawing.Image)
        Me.GradientButton3.ImageAnimation = True
        Me.GradientButton3.ImageLocationX = 20
        Me.GradientButton3.ImageLocationY = 15
        Me.GradientButton3.ImageRotationAngle = CType(0, Short)
        Me.GradientButton3.ImageSize = New System.Drawing.Size(60, 60)
        Me.GradientButton3.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton3.Location = New System.Drawing.Point(531, 68)
        Me.GradientButton3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton3.Name = "GradientButton3"
        Me.GradientButton3.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton3.Shape = WindowsApplication1.GradientButton.ButtonShape.Circle
        Me.GradientButton3.Size = New System.Drawing.Size(80, 77)
        Me.GradientButton3.TabIndex = 5
        Me.GradientButton3.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton4
        '
        Me.GradientButton4.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton4.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton4.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton4.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton4.CenterPointX = New Decimal(New Integer() {22, 0, 0, 0})
        Me.GradientButton4.CenterPointY = New Decimal(New Integer() {50, 0, 0, 0})
        Me.GradientButton4.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton4.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton4.Image = CType(resources.GetObject("GradientButton4.Image"), System.Drawing.Image)
        Me.GradientButton4.ImageAnimation = False
        Me.GradientButton4.ImageLocationX = 15
        Me.GradientButton4.ImageLocationY = 65
        Me.GradientButton4.ImageRotationAngle = CType(0, Short)
        Me.GradientButton4.ImageSize = New System.Drawing.Size(30, 30)
        Me.GradientButton4.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton4.Location = New System.Drawing.Point(551, 3)
        Me.GradientButton4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton4.Name = "GradientButton4"
        Me.GradientButton4.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton4.Shape = WindowsApplication1.GradientButton.ButtonShape.Triangular
        Me.GradientButton4.Size = New System.Drawing.Size(46, 64)
        Me.GradientButton4.TabIndex = 6
        Me.GradientButton4.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton5
        '
        Me.GradientButton5.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton5.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton5.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton5.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton5.CenterPointX = New Decimal(New Integer() {22, 0, 0, 0})
        Me.GradientButton5.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton5.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton5.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton5.Image = CType(resources.GetObject("GradientButton5.Image"), System.Drawing.Image)
        Me.GradientButton5.ImageAnimation = False
        Me.GradientButton5.ImageLocationX = 15
        Me.GradientButton5.ImageLocationY = 0
        Me.GradientButton5.ImageRotationAngle = CType(0, Short)
        Me.GradientButton5.ImageSize = New System.Drawing.Size(30, 30)
        Me.GradientButton5.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton5.Location = New System.Drawing.Point(551, 146)
        Me.GradientButton5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton5.Name = "GradientButton5"
        Me.GradientButton5.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton5.Shape = WindowsApplication1.GradientButton.ButtonShape.Elli_
        Me.GradientButton5.Size = New System.Drawing.Size(46, 64)
        Me.GradientButton5.TabIndex = 7
        Me.GradientButton5.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton6
        '
        Me.GradientButton6.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton6.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton6.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton6.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton6.CenterPointX = New Decimal(New Integer() {22, 0, 0, 0})
        Me.GradientButton6.CenterPointY = New Decimal(New Integer() {18, 0, 0, 0})
        Me.GradientButton6.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton6.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton6.Image = CType(resources.GetObject("GradientButton6.Image"), System.Drawing.Image)
        Me.GradientButton6.ImageAnimation = False
        Me.GradientButton6.ImageLocationX = 0
        Me.GradientButton6.ImageLocationY = 8
        Me.GradientButton6.ImageRotationAngle = CType(0, Short)
        Me.GradientButton6.ImageSize = New System.Drawing.Size(30, 30)
        Me.GradientButton6.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton6.Location = New System.Drawing.Point(611, 86)
        Me.GradientButton6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton6.Name = "GradientButton6"
        Me.GradientButton6.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton6.Shape = WindowsApplication1.GradientButton.ButtonShape.Rectangle
        Me.GradientButton6.Size = New System.Drawing.Size(80, 40)
        Me.GradientButton6.TabIndex = 8
        Me.GradientButton6.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton7
        '
        Me.GradientButton7.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton7.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton7.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton7.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton7.CenterPointX = New Decimal(New Integer() {60, 0, 0, 0})
        Me.GradientButton7.CenterPointY = New Decimal(New Integer() {18, 0, 0, 0})
        Me.GradientButton7.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton7.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton7.Image = CType(resources.GetObject("GradientButton7.Image"), System.Drawing.Image)
        Me.GradientButton7.ImageAnimation = False
        Me.GradientButton7.ImageLocationX = 100
        Me.GradientButton7.ImageLocationY = 8
        Me.GradientButton7.ImageRotationAngle = CType(0, Short)
        Me.GradientButton7.ImageSize = New System.Drawing.Size(30, 30)
        Me.GradientButton7.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton7.Location = New System.Drawing.Point(451, 86)
        Me.GradientButton7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton7.Name = "GradientButton7"
        Me.GradientButton7.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton7.Shape = WindowsApplication1.GradientButton.ButtonShape.FanShaped
        Me.GradientButton7.Size = New System.Drawing.Size(80, 40)
        Me.GradientButton7.TabIndex = 9
        Me.GradientButton7.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton8
        '
        Me.GradientButton8.All = 15
        Me.GradientButton8.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton8.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton8.ButtonGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GradientButton8.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton8.CenterPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton8.CenterPointY = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton8.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton8.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton8.Image = CType(resources.GetObject("GradientButton8.Image"), System.Drawing.Image)
        Me.GradientButton8.ImageAnimation = False
        Me.GradientButton8.ImageLocationX = 9
        Me.GradientButton8.ImageLocationY = 5
        Me.GradientButton8.ImageRotationAngle = CType(0, Short)
        Me.GradientButton8.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton8.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton8.LL = 15
        Me.GradientButton8.Location = New System.Drawing.Point(210, 116)
        Me.GradientButton8.LR = 15
        Me.GradientButton8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton8.Name = "GradientButton8"
        Me.GradientButton8.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton8.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton8.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton8.TabIndex = 10
        Me.GradientButton8.Text = "Button3"
        Me.GradientButton8.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton8.UL = 15
        Me.GradientButton8.UR = 15
        '
        'GB9
        '
        Me.GB9.BackColor = System.Drawing.Color.Transparent
        Me.GB9.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GB9.ButtonGradientColor2 = System.Drawing.Color.Red
        Me.GB9.ButtonGradientColor3 = System.Drawing.Color.Red
        Me.GB9.CenterPointX = New Decimal(New Integer() {65, 0, 0, 0})
        Me.GB9.CenterPointY = New Decimal(New Integer() {30, 0, 0, 0})
        Me.GB9.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GB9.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GB9.ForeColor = System.Drawing.Color.Black
        Me.GB9.Image = CType(resources.GetObject("GB9.Image"), System.Drawing.Image)
        Me.GB9.ImageAnimation = False
        Me.GB9.ImageLocationX = 9
        Me.GB9.ImageLocationY = 5
        Me.GB9.ImageRotationAngle = CType(0, Short)
        Me.GB9.ImageSize = New System.Drawing.Size(45, 45)
        Me.GB9.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GB9.LL = 30
        Me.GB9.Location = New System.Drawing.Point(210, 1)
        Me.GB9.LR = 20
        Me.GB9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GB9.Name = "GB9"
        Me.GB9.Position = New Decimal(New Integer() {75, 0, 0, 131072})
        Me.GB9.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GB9.Size = New System.Drawing.Size(202, 51)
        Me.GB9.TabIndex = 11
        Me.GB9.Text = "按钮1"
        Me.GB9.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GB9.UL = 30
        '
        'GradientButton9
        '
        Me.GradientButton9.All = 20
        Me.GradientButton9.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton9.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton9.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton9.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton9.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton9.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton9.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton9.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton9.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton9.Font = New System.Drawing.Font("微软雅黑", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton9.Image = Nothing
        Me.GradientButton9.ImageAnimation = False
        Me.GradientButton9.ImageLocationX = 0
        Me.GradientButton9.ImageLocationY = 5
        Me.GradientButton9.ImageRotationAngle = CType(0, Short)
        Me.GradientButton9.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton9.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton9.LL = 20
        Me.GradientButton9.Location = New System.Drawing.Point(2, 58)
        Me.GradientButton9.LR = 20
        Me.GradientButton9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton9.Name = "GradientButton9"
        Me.GradientButton9.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton9.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton9.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton9.TabIndex = 12
        Me.GradientButton9.Text = "浮雕"
        Me.GradientButton9.TextStyle = WindowsApplication1.GradientButton.Text_Style.Relief
        Me.GradientButton9.UL = 20
        Me.GradientButton9.UR = 20
        '
        'GradientButton10
        '
        Me.GradientButton10.All = 20
        Me.GradientButton10.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton10.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton10.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton10.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton10.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton10.CenterPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton10.CenterPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton10.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton10.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton10.Font = New System.Drawing.Font("微软雅黑", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton10.Image = Nothing
        Me.GradientButton10.ImageAnimation = False
        Me.GradientButton10.ImageLocationX = 35
        Me.GradientButton10.ImageLocationY = 5
        Me.GradientButton10.ImageRotationAngle = CType(0, Short)
        Me.GradientButton10.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton10.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton10.LL = 20
        Me.GradientButton10.Location = New System.Drawing.Point(2, 116)
        Me.GradientButton10.LR = 20
        Me.GradientButton10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton10.Name = "GradientButton10"
        Me.GradientButton10.Position = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.GradientButton10.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton10.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton10.TabIndex = 13
        Me.GradientButton10.Text = "立体"
        Me.GradientButton10.TextStyle = WindowsApplication1.GradientButton.Text_Style.Three
        Me.GradientButton10.UL = 20
        Me.GradientButton10.UR = 20
        '
        'GradientButton11
        '
        Me.GradientButton11.All = 20
        Me.GradientButton11.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton11.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton11.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton11.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton11.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton11.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton11.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton11.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton11.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton11.Font = New System.Drawing.Font("微软雅黑", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton11.Image = Nothing
        Me.GradientButton11.ImageAnimation = False
        Me.GradientButton11.ImageLocationX = 0
        Me.GradientButton11.ImageLocationY = 5
        Me.GradientButton11.ImageRotationAngle = CType(0, Short)
        Me.GradientButton11.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton11.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton11.LL = 20
        Me.GradientButton11.Location = New System.Drawing.Point(2, 229)
        Me.GradientButton11.LR = 20
        Me.GradientButton11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton11.Name = "GradientButton11"
        Me.GradientButton11.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton11.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton11.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton11.TabIndex = 14
        Me.GradientButton11.Text = "扭曲"
        Me.GradientButton11.TextStyle = WindowsApplication1.GradientButton.Text_Style.Distortion
        Me.GradientButton11.UL = 20
        Me.GradientButton11.UR = 20
        '
        'GradientButton12
        '
        Me.GradientButton12.All = 20
        Me.GradientButton12.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton12.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton12.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton12.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton12.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton12.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton12.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton12.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton12.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton12.Font = New System.Drawing.Font("微软雅黑", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton12.Image = Nothing
        Me.GradientButton12.ImageAnimation = False
        Me.GradientButton12.ImageLocationX = 0
        Me.GradientButton12.ImageLocationY = 5
        Me.GradientButton12.ImageRotationAngle = CType(0, Short)
        Me.GradientButton12.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton12.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton12.LL = 20
        Me.GradientButton12.Location = New System.Drawing.Point(2, 172)
        Me.GradientButton12.LR = 20
        Me.GradientButton12.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton12.Name = "GradientButton12"
        Me.GradientButton12.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton12.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton12.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton12.TabIndex = 15
        Me.GradientButton12.Text = "倒影"
        Me.GradientButton12.TextStyle = WindowsApplication1.GradientButton.Text_Style.Inverted
        Me.GradientButton12.UL = 20
        Me.GradientButton12.UR = 20
        '
        'GradientButton13
        '
        Me.GradientButton13.All = 20
        Me.GradientButton13.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton13.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton13.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton13.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton13.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton13.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton13.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton13.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton13.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton13.Font = New System.Drawing.Font("微软雅黑", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton13.Image = Nothing
        Me.GradientButton13.ImageAnimation = False
        Me.GradientButton13.ImageLocationX = 0
        Me.GradientButton13.ImageLocationY = 5
        Me.GradientButton13.ImageRotationAngle = CType(0, Short)
        Me.GradientButton13.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton13.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton13.LL = 20
        Me.GradientButton13.Location = New System.Drawing.Point(2, 287)
        Me.GradientButton13.LR = 20
        Me.GradientButton13.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton13.Name = "GradientButton13"
        Me.GradientButton13.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton13.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton13.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton13.TabIndex = 18
        Me.GradientButton13.Text = "阴影"
        Me.GradientButton13.TextStyle = WindowsApplication1.GradientButton.Text_Style.Shadow
        Me.GradientButton13.UL = 20
        Me.GradientButton13.UR = 20
        '
        'GradientButton16
        '
        Me.GradientButton16.All = 20
        Me.GradientButton16.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton16.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton16.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton16.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton16.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton16.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton16.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton16.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton16.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton16.Font = New System.Drawing.Font("微软雅黑", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton16.Image = Nothing
        Me.GradientButton16.ImageAnimation = False
        Me.GradientButton16.ImageLocationX = 0
        Me.GradientButton16.ImageLocationY = 5
        Me.GradientButton16.ImageRotationAngle = CType(0, Short)
        Me.GradientButton16.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton16.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton16.LL = 20
        Me.GradientButton16.Location = New System.Drawing.Point(2, 344)
        Me.GradientButton16.LR = 20
        Me.GradientButton16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton16.Name = "GradientButton16"
        Me.GradientButton16.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton16.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton16.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton16.TabIndex = 19
        Me.GradientButton16.Text = "渐变"
        Me.GradientButton16.TextStyle = WindowsApplication1.GradientButton.Text_Style.Gradient
        Me.GradientButton16.UL = 20
        Me.GradientButton16.UR = 20
        '
        'GradientButton15
        '
        Me.GradientButton15.All = 20
        Me.GradientButton15.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton15.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton15.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton15.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton15.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton15.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton15.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton15.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton15.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton15.Font = New System.Drawing.Font("微软雅黑", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton15.Image = Nothing
        Me.GradientButton15.ImageAnimation = False
        Me.GradientButton15.ImageLocationX = 0
        Me.GradientButton15.ImageLocationY = 5
        Me.GradientButton15.ImageRotationAngle = CType(0, Short)
        Me.GradientButton15.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton15.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton15.LL = 20
        Me.GradientButton15.Location = New System.Drawing.Point(2, 401)
        Me.GradientButton15.LR = 20
        Me.GradientButton15.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton15.Name = "GradientButton15"
        Me.GradientButton15.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton15.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton15.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton15.TabIndex = 20
        Me.GradientButton15.Text = "影线"
        Me.GradientButton15.TextStyle = WindowsApplication1.GradientButton.Text_Style.Shadow_line
        Me.GradientButton15.UL = 20
        Me.GradientButton15.UR = 20
        '
        'GradientButton14
        '
        Me.GradientButton14.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton14.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton14.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton14.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton14.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton14.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton14.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton14.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton14.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton14.Image = CType(resources.GetObject("GradientButton14.Image"), System.Drawing.Image)
        Me.GradientButton14.ImageAnimation = False
        Me.GradientButton14.ImageLocationX = 9
        Me.GradientButton14.ImageLocationY = 5
        Me.GradientButton14.ImageRotationAngle = CType(0, Short)
        Me.GradientButton14.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton14.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton14.Location = New System.Drawing.Point(210, 172)
        Me.GradientButton14.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton14.Name = "GradientButton14"
        Me.GradientButton14.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton14.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton14.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton14.TabIndex = 21
        Me.GradientButton14.Text = "Button4"
        Me.GradientButton14.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton17
        '
        Me.GradientButton17.All = 20
        Me.GradientButton17.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton17.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton17.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton17.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton17.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton17.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton17.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton17.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton17.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton17.Font = New System.Drawing.Font("微软雅黑", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton17.Image = Nothing
        Me.GradientButton17.ImageAnimation = False
        Me.GradientButton17.ImageLocationX = 0
        Me.GradientButton17.ImageLocationY = 5
        Me.GradientButton17.ImageRotationAngle = CType(0, Short)
        Me.GradientButton17.ImageSize = New System.Drawing.Size(16, 16)
        Me.GradientButton17.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton17.LL = 20
        Me.GradientButton17.Location = New System.Drawing.Point(2, 458)
        Me.GradientButton17.LR = 20
        Me.GradientButton17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton17.Name = "GradientButton17"
        Me.GradientButton17.Position = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.GradientButton17.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton17.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton17.TabIndex = 22
        Me.GradientButton17.Text = "雕凿"
        Me.GradientButton17.TextStyle = WindowsApplication1.GradientButton.Text_Style.DoWork
        Me.GradientButton17.UL = 20
        Me.GradientButton17.UR = 20
        '
        'GradientButton18
        '
        Me.GradientButton18.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton18.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton18.ButtonGradientColor2 = System.Drawing.Color.Green
        Me.GradientButton18.ButtonGradientColor3 = System.Drawing.Color.Green
        Me.GradientButton18.CenterPointX = New Decimal(New Integer() {80, 0, 0, 0})
        Me.GradientButton18.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton18.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton18.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton18.Image = CType(resources.GetObject("GradientButton18.Image"), System.Drawing.Image)
        Me.GradientButton18.ImageAnimation = False
        Me.GradientButton18.ImageLocationX = 9
        Me.GradientButton18.ImageLocationY = 5
        Me.GradientButton18.ImageRotationAngle = CType(0, Short)
        Me.GradientButton18.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton18.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton18.Location = New System.Drawing.Point(210, 344)
        Me.GradientButton18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton18.Name = "GradientButton18"
        Me.GradientButton18.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton18.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton18.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton18.TabIndex = 23
        Me.GradientButton18.Text = "Button7"
        Me.GradientButton18.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton19
        '
        Me.GradientButton19.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton19.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton19.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton19.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton19.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton19.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton19.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton19.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton19.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton19.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton19.Image = Nothing
        Me.GradientButton19.ImageAnimation = False
        Me.GradientButton19.ImageLocationX = 20
        Me.GradientButton19.ImageLocationY = 9
        Me.GradientButton19.ImageRotationAngle = CType(0, Short)
        Me.GradientButton19.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton19.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton19.Location = New System.Drawing.Point(531, 458)
        Me.GradientButton19.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton19.Name = "GradientButton19"
        Me.GradientButton19.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton19.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton19.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton19.TabIndex = 24
        Me.GradientButton19.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton19.UL = 30
        Me.GradientButton19.UR = 30
        '
        'GradientButton20
        '
        Me.GradientButton20.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton20.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton20.ButtonGradientColor2 = System.Drawing.Color.Gold
        Me.GradientButton20.ButtonGradientColor3 = System.Drawing.Color.Gold
        Me.GradientButton20.CenterPointX = New Decimal(New Integer() {80, 0, 0, 0})
        Me.GradientButton20.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton20.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton20.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton20.Image = CType(resources.GetObject("GradientButton20.Image"), System.Drawing.Image)
        Me.GradientButton20.ImageAnimation = False
        Me.GradientButton20.ImageLocationX = 9
        Me.GradientButton20.ImageLocationY = 5
        Me.GradientButton20.ImageRotationAngle = CType(0, Short)
        Me.GradientButton20.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton20.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton20.Location = New System.Drawing.Point(210, 458)
        Me.GradientButton20.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton20.Name = "GradientButton20"
        Me.GradientButton20.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton20.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton20.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton20.TabIndex = 31
        Me.GradientButton20.Text = "Button9"
        Me.GradientButton20.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton21
        '
        Me.GradientButton21.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton21.ButtonGradientColor1 = System.Drawing.Color.Aqua
        Me.GradientButton21.ButtonGradientColor2 = System.Drawing.Color.Blue
        Me.GradientButton21.ButtonGradientColor3 = System.Drawing.Color.Blue
        Me.GradientButton21.CenterPointX = New Decimal(New Integer() {80, 0, 0, 0})
        Me.GradientButton21.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton21.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton21.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton21.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton21.Image = CType(resources.GetObject("GradientButton21.Image"), System.Drawing.Image)
        Me.GradientButton21.ImageAnimation = False
        Me.GradientButton21.ImageLocationX = 9
        Me.GradientButton21.ImageLocationY = 5
        Me.GradientButton21.ImageRotationAngle = CType(0, Short)
        Me.GradientButton21.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton21.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton21.Location = New System.Drawing.Point(210, 287)
        Me.GradientButton21.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton21.Name = "GradientButton21"
        Me.GradientButton21.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton21.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton21.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton21.TabIndex = 30
        Me.GradientButton21.Text = "Button6"
        Me.GradientButton21.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton22
        '
        Me.GradientButton22.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton22.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton22.ButtonGradientColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GradientButton22.ButtonGradientColor3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GradientButton22.CenterPointX = New Decimal(New Integer() {80, 0, 0, 0})
        Me.GradientButton22.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton22.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton22.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton22.Image = CType(resources.GetObject("GradientButton22.Image"), System.Drawing.Image)
        Me.GradientButton22.ImageAnimation = False
        Me.GradientButton22.ImageLocationX = 9
        Me.GradientButton22.ImageLocationY = 5
        Me.GradientButton22.ImageRotationAngle = CType(0, Short)
        Me.GradientButton22.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton22.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton22.Location = New System.Drawing.Point(210, 401)
        Me.GradientButton22.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton22.Name = "GradientButton22"
        Me.GradientButton22.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton22.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton22.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton22.TabIndex = 29
        Me.GradientButton22.Text = "Button8"
        Me.GradientButton22.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton23
        '
        Me.GradientButton23.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton23.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton23.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton23.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton23.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton23.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton23.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton23.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton23.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton23.Image = Nothing
        Me.GradientButton23.ImageAnimation = False
        Me.GradientButton23.ImageLocationX = 20
        Me.GradientButton23.ImageLocationY = 9
        Me.GradientButton23.ImageRotationAngle = CType(0, Short)
        Me.GradientButton23.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton23.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton23.Location = New System.Drawing.Point(531, 509)
        Me.GradientButton23.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton23.Name = "GradientButton23"
        Me.GradientButton23.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton23.Shape = WindowsApplication1.GradientButton.ButtonShape.Elli_
        Me.GradientButton23.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton23.TabIndex = 28
        Me.GradientButton23.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton24
        '
        Me.GradientButton24.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton24.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton24.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton24.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton24.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton24.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton24.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton24.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton24.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton24.Image = Nothing
        Me.GradientButton24.ImageAnimation = False
        Me.GradientButton24.ImageLocationX = 20
        Me.GradientButton24.ImageLocationY = 9
        Me.GradientButton24.ImageRotationAngle = CType(0, Short)
        Me.GradientButton24.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton24.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton24.LL = 25
        Me.GradientButton24.Location = New System.Drawing.Point(475, 509)
        Me.GradientButton24.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton24.Name = "GradientButton24"
        Me.GradientButton24.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton24.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton24.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton24.TabIndex = 27
        Me.GradientButton24.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton24.UL = 25
        '
        'GradientButton25
        '
        Me.GradientButton25.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton25.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton25.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton25.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton25.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton25.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton25.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton25.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton25.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton25.Image = Nothing
        Me.GradientButton25.ImageAnimation = False
        Me.GradientButton25.ImageLocationX = 20
        Me.GradientButton25.ImageLocationY = 9
        Me.GradientButton25.ImageRotationAngle = CType(0, Short)
        Me.GradientButton25.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton25.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton25.Location = New System.Drawing.Point(591, 509)
        Me.GradientButton25.LR = 25
        Me.GradientButton25.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton25.Name = "GradientButton25"
        Me.GradientButton25.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton25.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton25.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton25.TabIndex = 26
        Me.GradientButton25.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton25.UR = 25
        '
        'GradientButton26
        '
        Me.GradientButton26.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton26.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton26.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton26.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton26.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton26.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton26.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton26.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton26.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton26.Image = Nothing
        Me.GradientButton26.ImageAnimation = False
        Me.GradientButton26.ImageLocationX = 20
        Me.GradientButton26.ImageLocationY = 9
        Me.GradientButton26.ImageRotationAngle = CType(0, Short)
        Me.GradientButton26.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton26.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton26.LL = 30
        Me.GradientButton26.Location = New System.Drawing.Point(531, 559)
        Me.GradientButton26.LR = 30
        Me.GradientButton26.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton26.Name = "GradientButton26"
        Me.GradientButton26.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton26.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton26.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton26.TabIndex = 25
        Me.GradientButton26.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton27
        '
        Me.GradientButton27.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton27.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton27.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton27.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton27.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton27.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton27.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton27.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton27.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton27.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton27.Image = Nothing
        Me.GradientButton27.ImageAnimation = False
        Me.GradientButton27.ImageLocationX = 20
        Me.GradientButton27.ImageLocationY = 9
        Me.GradientButton27.ImageRotationAngle = CType(0, Short)
        Me.GradientButton27.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton27.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton27.Location = New System.Drawing.Point(531, 329)
        Me.GradientButton27.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton27.Name = "GradientButton27"
        Me.GradientButton27.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton27.Shape = WindowsApplication1.GradientButton.ButtonShape.Elli_
        Me.GradientButton27.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton27.TabIndex = 45
        Me.GradientButton27.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton28
        '
        Me.GradientButton28.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton28.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton28.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton28.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton28.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton28.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton28.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton28.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton28.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton28.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton28.Image = Nothing
        Me.GradientButton28.ImageAnimation = False
        Me.GradientButton28.ImageLocationX = 20
        Me.GradientButton28.ImageLocationY = 9
        Me.GradientButton28.ImageRotationAngle = CType(0, Short)
        Me.GradientButton28.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton28.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton28.LL = 25
        Me.GradientButton28.Location = New System.Drawing.Point(475, 329)
        Me.GradientButton28.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton28.Name = "GradientButton28"
        Me.GradientButton28.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton28.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton28.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton28.TabIndex = 44
        Me.GradientButton28.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton28.UL = 25
        '
        'GradientButton29
        '
        Me.GradientButton29.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton29.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton29.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton29.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton29.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton29.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton29.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton29.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton29.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton29.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton29.Image = Nothing
        Me.GradientButton29.ImageAnimation = False
        Me.GradientButton29.ImageLocationX = 20
        Me.GradientButton29.ImageLocationY = 9
        Me.GradientButton29.ImageRotationAngle = CType(0, Short)
        Me.GradientButton29.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton29.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton29.Location = New System.Drawing.Point(590, 329)
        Me.GradientButton29.LR = 25
        Me.GradientButton29.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton29.Name = "GradientButton29"
        Me.GradientButton29.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton29.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton29.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton29.TabIndex = 43
        Me.GradientButton29.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton29.UR = 25
        '
        'GradientButton30
        '
        Me.GradientButton30.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton30.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton30.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton30.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton30.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton30.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton30.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton30.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton30.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton30.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton30.Image = Nothing
        Me.GradientButton30.ImageAnimation = False
        Me.GradientButton30.ImageLocationX = 20
        Me.GradientButton30.ImageLocationY = 9
        Me.GradientButton30.ImageRotationAngle = CType(0, Short)
        Me.GradientButton30.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton30.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton30.LL = 30
        Me.GradientButton30.Location = New System.Drawing.Point(531, 379)
        Me.GradientButton30.LR = 30
        Me.GradientButton30.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton30.Name = "GradientButton30"
        Me.GradientButton30.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton30.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton30.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton30.TabIndex = 42
        Me.GradientButton30.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'GradientButton31
        '
        Me.GradientButton31.BackColor = System.Drawing.Color.Transparent
        Me.GradientButton31.ButtonBrushType = WindowsApplication1.GradientButton.BrushType.LinearGradientBrush
        Me.GradientButton31.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton31.ButtonGradientColor2 = System.Drawing.Color.White
        Me.GradientButton31.ButtonGradientColor3 = System.Drawing.Color.Black
        Me.GradientButton31.CenterPointX = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton31.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton31.FocusPointX = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton31.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton31.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GradientButton31.Image = Nothing
        Me.GradientButton31.ImageAnimation = False
        Me.GradientButton31.ImageLocationX = 20
        Me.GradientButton31.ImageLocationY = 9
        Me.GradientButton31.ImageRotationAngle = CType(0, Short)
        Me.GradientButton31.ImageSize = New System.Drawing.Size(40, 40)
        Me.GradientButton31.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton31.Location = New System.Drawing.Point(531, 278)
        Me.GradientButton31.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton31.Name = "GradientButton31"
        Me.GradientButton31.Position = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.GradientButton31.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton31.Size = New System.Drawing.Size(61, 51)
        Me.GradientButton31.TabIndex = 41
        Me.GradientButton31.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        Me.GradientButton31.UL = 30
        Me.GradientButton31.UR = 30
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(430, 213)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 53)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "点击小箭头来改变大箭头的方向。移动鼠标指针到中间的大箭头上,会自动展示大约0.5秒的动画。"
        '
        'GradientButton32
        '
        Me.GradientButton32.ButtonGradientColor1 = System.Drawing.Color.White
        Me.GradientButton32.ButtonGradientColor2 = System.Drawing.Color.DarkViolet
        Me.GradientButton32.ButtonGradientColor3 = System.Drawing.Color.DarkViolet
        Me.GradientButton32.CenterPointX = New Decimal(New Integer() {80, 0, 0, 0})
        Me.GradientButton32.CenterPointY = New Decimal(New Integer() {25, 0, 0, 0})
        Me.GradientButton32.FocusPointX = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton32.FocusPointY = New Decimal(New Integer() {0, 0, 0, 0})
        Me.GradientButton32.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GradientButton32.Image = CType(resources.GetObject("GradientButton32.Image"), System.Drawing.Image)
        Me.GradientButton32.ImageAnimation = False
        Me.GradientButton32.ImageLocationX = 9
        Me.GradientButton32.ImageLocationY = 5
        Me.GradientButton32.ImageRotationAngle = CType(0, Short)
        Me.GradientButton32.ImageSize = New System.Drawing.Size(45, 45)
        Me.GradientButton32.LinearGradientDirection = WindowsApplication1.GradientButton.GradientDirection.Vertical
        Me.GradientButton32.Location = New System.Drawing.Point(210, 229)
        Me.GradientButton32.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GradientButton32.Name = "GradientButton32"
        Me.GradientButton32.Position = New Decimal(New Integer() {1, 0, 0, 0})
        Me.GradientButton32.Shape = WindowsApplication1.GradientButton.ButtonShape.Waist
        Me.GradientButton32.Size = New System.Drawing.Size(202, 51)
        Me.GradientButton32.TabIndex = 47
        Me.GradientButton32.Text = "Button5"
        Me.GradientButton32.TextStyle = WindowsApplication1.GradientButton.Text_Style.Bulge
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(704, 616)
        Me.Controls.Add(Me.GradientButton32)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GradientButton27)
        Me.Controls.Add(Me.GradientButton28)
        Me.Controls.Add(Me.GradientButton29)
        Me.Controls.Add(Me.GradientButton30)
        Me.Controls.Add(Me.GradientButton31)
        Me.Controls.Add(Me.GradientButton26)
        Me.Controls.Add(Me.GradientButton25)
        Me.Controls.Add(Me.GradientButton24)
        Me.Controls.Add(Me.GradientButton23)
        Me.Controls.Add(Me.GradientButton22)
        Me.Controls.Add(Me.GradientButton21)
        Me.Controls.Add(Me.GradientButton20)
        Me.Controls.Add(Me.GradientButton19)
        Me.Controls.Add(Me.GradientButton18)
        Me.Controls.Add(Me.GradientButton17)
        Me.Controls.Add(Me.GradientButton14)
        Me.Controls.Add(Me.GradientButton15)
        Me.Controls.Add(Me.GradientButton16)
        Me.Controls.Add(Me.GradientButton13)
        Me.Controls.Add(Me.GradientButton12)
        Me.Controls.Add(Me.GradientButton11)
        Me.Controls.Add(Me.GradientButton10)
        Me.Controls.Add(Me.GradientButton9)
        Me.Controls.Add(Me.GradientButton1)
        Me.Controls.Add(Me.GB9)
        Me.Controls.Add(Me.GradientButton8)
        Me.Controls.Add(Me.GradientButton7)
        Me.Controls.Add(Me.GradientButton6)
        Me.Controls.Add(Me.GradientButton5)
        Me.Controls.Add(Me.GradientButton4)
        Me.Controls.Add(Me.GradientButton3)
        Me.Controls.Add(Me.GradientButton2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "多风格渐变按钮 Ver 1.0 For VB.NET 2008"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GradientButton1 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton2 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton3 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton4 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton5 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton6 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton7 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton8 As WindowsApplication1.GradientButton
    Friend WithEvents GB9 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton9 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton10 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton11 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton12 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton13 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton16 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton15 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton14 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton17 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton18 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton19 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton20 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton21 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton22 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton23 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton24 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton25 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton26 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton27 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton28 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton29 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton30 As WindowsApplication1.GradientButton
    Friend WithEvents GradientButton31 As WindowsApplication1.GradientButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GradientButton32 As WindowsApplication1.GradientButton

End Class
