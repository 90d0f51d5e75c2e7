<Serializable()> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class matrice
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Items.AddRange(New Object() {"1 : Poids d'un objet mobile", "2 : Poids d'un objet immobile", "3 : Longueur d'un objet mobile", "4 : Longueur d'un objet immobile", "5 : Surface d'un objet mobile", "6 : Surface d'un objet immobile", "7 : Volume d'un objet mobile", "8 : Volume d'un objet immobile", "9 : Vitesse", "10 : Force, couple", "11 : Tension, pression", "12 : Forme", "13 : Stabilité de la composition d'un objet", "14 : Tenue mécanique (résistance)", "15 : Durée d'action d'un objet mobile", "16 : Durée d'action d'un objet immobile", "17 : Température", "18 : Eclairement (brillance)", "19 : Energie dépensée par l'objet mobile", "20 : Energie dépensée par l'objet immobile", "21 : Puissance", "22 : Perte d'énergie (gaspillage d'énergie)", "23 : Perte de substance", "24 : Perte d'information", "25 : Perte de temps", "26 : Quantité de substance (masse)", "27 : Fiabilité", "28 : Précision de la mesure", "29 : Précision de fabrication", "30 : Facteurs nuisibles agissant sur l'objet", "31 : Facteurs nuisibles de l'objet lui-même", "32 : Commodité de fabrication", "33 : Commodité d'utilisation", "34 : Commodité de réparation", "35 : Adaptabilité, polyfonctionnalité", "36 : Complexité d'un système", "37 : Complexité de contrôle", "38 : Degré d'automatisation", "39 : Productivité"})
        Me.ListBox1.Location = New System.Drawing.Point(55, 84)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(293, 100)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Items.AddRange(New Object() {"1 : Poids d'un objet mobile", "2 : Poids d'un objet immobile", "3 : Longueur d'un objet mobile", "4 : Longueur d'un objet immobile", "5 : Surface d'un objet mobile", "6 : Surface d'un objet immobile", "7 : Volume d'un objet mobile", "8 : Volume d'un objet immobile", "9 : Vitesse", "10 : Force, couple", "11 : Tension, pression", "12 : Forme", "13 : Stabilité de la composition d'un objet", "14 : Tenue mécanique (résistance)", "15 : Durée d'action d'un objet mobile", "16 : Durée d'action d'un objet immobile", "17 : Température", "18 : Eclairement (brillance)", "19 : Energie dépensée par l'objet mobile", "20 : Energie dépensée par l'objet immobile", "21 : Puissance", "22 : Perte d'énergie (gaspillage d'énergie)", "23 : Perte de substance", "24 : Perte d'information", "25 : Perte de temps", "26 : Quantité de substance (masse)", "27 : Fiabilité", "28 : Précision de la mesure", "29 : Précision de fabrication", "30 : Facteurs nuisibles agissant sur l'objet", "31 : Facteurs nuisibles de l'objet lui-même", "32 : Commodité de fabrication", "33 : Commodité d'utilisation", "34 : Commodité de réparation", "35 : Adaptabilité, polyfonctionnalité", "36 : Complexité d'un système", "37 : Complexité de contrôle", "38 : Degré d'automatisation", "39 : Productivité"})
        Me.ListBox2.Location = New System.Drawing.Point(552, 84)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(293, 100)
        Me.ListBox2.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(414, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 35)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Validation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(109, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Caractéristique à améliorer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(481, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(371, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Caractéristique à préserver (ou qui se détériore)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(248, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(395, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Matrice des contradictions techniques"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(39, 208)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(830, 403)
        Me.TextBox1.TabIndex = 8
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(93, 252)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(728, 111)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(93, 413)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(728, 111)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(376, 169)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 33)
        Me.Button2.TabIndex = 12
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(415, 169)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(33, 33)
        Me.Button3.TabIndex = 13
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(454, 169)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(33, 33)
        Me.Button4.TabIndex = 14
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(493, 169)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(33, 33)
        Me.Button5.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(360, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Exemple associé au principe n°"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(58, 223)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(660, 364)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'matrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 623)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "matrice"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Protected WithEvents ListBox2 As System.Windows.Forms.ListBox
    Protected WithEvents TextBox1 As System.Windows.Forms.TextBox
    Protected WithEvents ListBox1 As System.Windows.Forms.ListBox
    Protected WithEvents TextBox3 As System.Windows.Forms.TextBox
    Protected WithEvents TextBox2 As System.Windows.Forms.TextBox
    Protected WithEvents Button2 As System.Windows.Forms.Button
    Protected WithEvents Button3 As System.Windows.Forms.Button
    Protected WithEvents Button4 As System.Windows.Forms.Button
    Protected WithEvents Button5 As System.Windows.Forms.Button
    Protected WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
