<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
#Disable Warning IDE0068 ' Use recommended dispose pattern
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
#Enable Warning IDE0068 ' Use recommended dispose pattern
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button1 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button2 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button4 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button3 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button6 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button5 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button10 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button9 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button8 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button7 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button28 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button27 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button26 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button25 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button24 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button22 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button23 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button21 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button20 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button30 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button31 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button34 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button35 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label4 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label5 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents PictureBox11 As PictureBox
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label99 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label29 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label40 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label41 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label42 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label43 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label44 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label45 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label46 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label47 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label48 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label49 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label50 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label51 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Label62 As Label
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Timer1 As Timer
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Timer2 As Timer
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button33 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button32 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents PictureBox99 As PictureBox
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents PictureBox98 As PictureBox
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents Button17 As Button
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents PictureBox1 As PictureBox
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents TabControl1 As TabControl
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents TabPage1 As TabPage
#Enable Warning IDE1006 ' Naming Styles
#Disable Warning IDE1006 ' Naming Styles
    Friend WithEvents PictureBox2 As PictureBox
#Enable Warning IDE1006 ' Naming Styles

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.Button4 = New Button()
        Me.Button3 = New Button()
        Me.Button6 = New Button()
        Me.Button5 = New Button()
        Me.Button10 = New Button()
        Me.Button9 = New Button()
        Me.Button8 = New Button()
        Me.Button7 = New Button()
        Me.Button28 = New Button()
        Me.Button27 = New Button()
        Me.Button26 = New Button()
        Me.Button25 = New Button()
        Me.Button24 = New Button()
        Me.Button22 = New Button()
        Me.Button23 = New Button()
        Me.Button21 = New Button()
        Me.Button20 = New Button()
        Me.Button30 = New Button()
        Me.Button31 = New Button()
        Me.Button34 = New Button()
        Me.Button35 = New Button()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.PictureBox11 = New PictureBox()
        Me.Label99 = New Label()
        Me.Label29 = New Label()
        Me.Label40 = New Label()
        Me.Label41 = New Label()
        Me.Label42 = New Label()
        Me.Label43 = New Label()
        Me.Label44 = New Label()
        Me.Label45 = New Label()
        Me.Label46 = New Label()
        Me.Label47 = New Label()
        Me.Label48 = New Label()
        Me.Label49 = New Label()
        Me.Label50 = New Label()
        Me.Label51 = New Label()
        Me.Label62 = New Label()
        Me.Timer1 = New Timer(Me.components)
        Me.Timer2 = New Timer(Me.components)
        Me.Button33 = New Button()
        Me.Button32 = New Button()
        Me.PictureBox99 = New PictureBox()
        Me.PictureBox98 = New PictureBox()
        Me.Button17 = New Button()
        Me.PictureBox1 = New PictureBox()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.PictureBox2 = New PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        Me.Button1.Location = New Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Button2.Location = New Point(93, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button4.Location = New Point(174, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        Me.Button3.Location = New Point(255, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.Button6.Location = New Point(336, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        Me.Button5.Location = New Point(417, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        Me.Button10.Location = New Point(12, 41)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        Me.Button9.Location = New Point(93, 41)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        Me.Button8.Location = New Point(174, 41)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        Me.Button7.Location = New Point(255, 41)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        Me.Button28.Location = New Point(336, 41)
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "Button28"
        Me.Button27.Location = New Point(417, 41)
        Me.Button27.Name = "Button27"
        Me.Button27.Text = "Button27"
        Me.Button26.Location = New Point(12, 70)
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "Button26"
        Me.Button25.Location = New Point(93, 70)
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "Button25"
        Me.Button24.Location = New Point(174, 70)
        Me.Button24.Name = "Button24"
        Me.Button24.Text = "Button24"
        Me.Button22.Location = New Point(255, 70)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "Button22"
        Me.Button23.Location = New Point(336, 70)
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "Button23"
        Me.Button21.Location = New Point(417, 70)
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "Button21"
        Me.Button20.Location = New Point(12, 99)
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "Button20"
        Me.Button30.Location = New Point(93, 99)
        Me.Button30.Name = "Button30"
        Me.Button30.Text = "Button30"
        Me.Button31.Location = New Point(174, 99)
        Me.Button31.Name = "Button31"
        Me.Button31.Text = "Button31"
        Me.Button34.Location = New Point(255, 99)
        Me.Button34.Name = "Button34"
        Me.Button34.Text = "Button34"
        Me.Button35.Location = New Point(336, 99)
        Me.Button35.Name = "Button35"
        Me.Button35.Text = "Button35"
        Me.Label4.Location = New Point(12, 157)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label5.Location = New Point(118, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.PictureBox11.Location = New Point(12, 273)
        Me.PictureBox11.Name = "PictureBox11"
        Me.Label99.Location = New Point(224, 157)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "Label99"
        Me.Label29.Location = New Point(330, 157)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Label29"
        Me.Label40.Location = New Point(436, 157)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Label40"
        Me.Label41.Location = New Point(12, 186)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "Label41"
        Me.Label42.Location = New Point(118, 186)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Label42"
        Me.Label43.Location = New Point(224, 186)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "Label43"
        Me.Label44.Location = New Point(330, 186)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label45.Location = New Point(436, 186)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Label45"
        Me.Label46.Location = New Point(12, 215)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Label46"
        Me.Label47.Location = New Point(118, 215)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Label47"
        Me.Label48.Location = New Point(224, 215)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Label48"
        Me.Label49.Location = New Point(330, 215)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Label49"
        Me.Label50.Location = New Point(436, 215)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "Label50"
        Me.Label51.Location = New Point(12, 244)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Label51"
        Me.Label62.Location = New Point(118, 244)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Label62"
        Me.Button33.Location = New Point(417, 99)
        Me.Button33.Name = "Button33"
        Me.Button33.Text = "Button33"
        Me.Button32.Location = New Point(12, 128)
        Me.Button32.Name = "Button32"
        Me.Button32.Text = "Button32"
        Me.PictureBox99.Location = New Point(118, 273)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox98.Location = New Point(224, 273)
        Me.PictureBox98.Name = "PictureBox98"
        Me.Button17.Location = New Point(93, 128)
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "Button17"
        Me.PictureBox1.Location = New Point(330, 273)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox2.Location = New Point(436, 273)
        Me.PictureBox2.Name = "PictureBox2"
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New Point(12, 329)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New Size(524, 100)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "TabPage1"
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(548, 441)
        Me.Controls.AddRange(New Control() {Me.Button1, Me.Button2, Me.Button4, Me.Button3, Me.Button6, _
            Me.Button5, Me.Button10, Me.Button9, Me.Button8, Me.Button7, Me.Button28, Me.Button27, _
            Me.Button26, Me.Button25, Me.Button24, Me.Button22, Me.Button23, Me.Button21, Me.Button20, _
            Me.Button30, Me.Button31, Me.Button34, Me.Button35, Me.Label4, Me.Label5, Me.PictureBox11, _
            Me.Label99, Me.Label29, Me.Label40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, _
            Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label62, Me.Button33, _
            Me.Button32, Me.PictureBox99, Me.PictureBox98, Me.Button17, Me.PictureBox1, Me.PictureBox2, _
            Me.TabControl1})
        Me.Name = "Form9"
        Me.Text = "Form9"
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
