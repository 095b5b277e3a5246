<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TCI
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Text = "Tourism Climatic Index"
        ClientSize = New Size(710, 430)
        GroupBox1 = Add(Of GroupBox)(Me, "Daytime comfort (CID)", 10, 10, 340)
        Row(GroupBox1, 18, Label2, "Maximum temperature", TextBox1, Label15, "°C")
        Row(GroupBox1, 44, Label3, "Minimum relative humidity", TextBox2, Label16, "%")
        Row(GroupBox1, 70, Label10, "CID", LBCID)
        GroupBox2 = Add(Of GroupBox)(Me, "Daily comfort (CIA)", 10, 115, 340)
        Row(GroupBox2, 18, Label5, "Mean temperature", TXtem, Label17, "°C")
        Row(GroupBox2, 44, Label6, "Mean relative humidity", TXhum, Label18, "%")
        Row(GroupBox2, 70, Label11, "CIA", LBCIA)
        GroupBox3 = Add(Of GroupBox)(Me, "Precipitation (P)", 10, 220, 340)
        Row(GroupBox3, 18, Label7, "Monthly total", TXprec, Label19, "mm")
        Row(GroupBox3, 44, Label12, "P", LBLprec)
        GroupBox4 = Add(Of GroupBox)(Me, "Sunshine (S)", 10, 325, 340)
        Row(GroupBox4, 18, Label8, "Daily duration", TXsun, Label20, "h")
        Row(GroupBox4, 44, Label13, "S", LBLsun)
        GroupBox5 = Add(Of GroupBox)(Me, "Wind (W)", 360, 10, 340)
        Row(GroupBox5, 18, Label9, "Speed", TXwind, Label21, "km/h")
        Row(GroupBox5, 44, Label14, "W", LBLwind)
        radnor = Add(Of RadioButton)(GroupBox5, "Normal", 10, 70, 90)
        radaliz = Add(Of RadioButton)(GroupBox5, "Trade wind", 100, 70, 95)
        radhot = Add(Of RadioButton)(GroupBox5, "Hot climate", 195, 70, 100)
        radnor.Checked = True
        GroupBox6 = Add(Of GroupBox)(Me, "Tourism climatic index", 360, 115, 340)
        Row(GroupBox6, 18, Label1, "TCI", LBLfinal)
        Row(GroupBox6, 44, Label4, "Category", LBLkind)
        GroupBox7 = Add(Of GroupBox)(Me, "", 360, 220, 340)
        BTcal = Add(Of Button)(GroupBox7, "Calculate", 10, 40, 85)
        BTrecal = Add(Of Button)(GroupBox7, "New calculation", 100, 40, 110)
        BTex = Add(Of Button)(GroupBox7, "Exit", 215, 40, 75)
    End Sub

    Private Function Add(Of T As {Control, New})(parent As Control, text As String, x As Integer, y As Integer, width As Integer) As T
        Add = New T With {.Text = text, .Location = New Point(x, y), .Width = width}
        parent.Controls.Add(Add)
    End Function

    Private Sub Row(Of T As {Control, New})(box As Control, y As Integer, ByRef caption As Label, text As String, ByRef value As T, Optional ByRef unit As Label = Nothing, Optional unitText As String = Nothing)
        caption = Add(Of Label)(box, text, 10, y + 3, 155)
        value = Add(Of T)(box, "", 170, y, 120)
        If unitText IsNot Nothing Then unit = Add(Of Label)(box, unitText, 295, y + 3, 40)
    End Sub

    Friend WithEvents BTcal As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LBCID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXtem As System.Windows.Forms.TextBox
    Friend WithEvents TXhum As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LBCIA As System.Windows.Forms.Label
    Friend WithEvents TXprec As System.Windows.Forms.TextBox
    Friend WithEvents LBLprec As System.Windows.Forms.Label
    Friend WithEvents TXsun As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LBLsun As System.Windows.Forms.Label
    Friend WithEvents radnor As System.Windows.Forms.RadioButton
    Friend WithEvents radaliz As System.Windows.Forms.RadioButton
    Friend WithEvents radhot As System.Windows.Forms.RadioButton
    Friend WithEvents TXwind As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LBLwind As System.Windows.Forms.Label
    Friend WithEvents LBLfinal As System.Windows.Forms.Label
    Friend WithEvents LBLkind As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BTrecal As System.Windows.Forms.Button
    Friend WithEvents BTex As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
