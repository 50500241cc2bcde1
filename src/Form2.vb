Public Class Form2
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region " Form & Controls "

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each box opens holding its school's current name, in school order: 1, 2, 3.
        TextBox1.Text = Form1.school(0).Text
        TextBox2.Text = Form1.school(1).Text
        TextBox3.Text = Form1.school(2).Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.school(0).Text = TextBox1.Text
        Form1.school(1).Text = TextBox2.Text
        Form1.school(2).Text = TextBox3.Text
        Me.Close()
    End Sub

#End Region

End Class
