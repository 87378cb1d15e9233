<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Spawn   :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Cheat     : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Text box : "
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"#ADMIRAL", "#ALPHA", "#AMBULAN", "#ANDROM", "#AT400", "#BAGGAGE", "#BANDITO", "#BANSHEE", "#BARRACKS", "#BENSON", "#BF400", "#BFINJECT", "#BIKE", "#BLOODRA", "#BMX", "#BOBCAT", "#BOXVILLE", "#BRAVURA", "#BROADWAY", "#BUCCANEE", "#BUFFALO", "#BULLET", "#BURRITO", "#BUS", "#CABBIE", "#CADDY", "#CADRONA", "#CAMPER", "#CARGOBOB", "#CEMENT", "#CHEETAH", "#CLOVER", "#CLUB", "#COACH", "#COASTG", "#COMBINE", "#COMET", "#COPBIKE", "#COPCARLA", "#COPCARRU", "#COPCARSF", "#COPCARVG", "#COPGRL3", "#CROGRL3", "#CROPDUST", "#DFT30", "#DINGHY", "#DODO", "#DOZER", "#DUMPER", "#DUNERIDE", "#ELEGANT", "#ELEGY", "#EMPEROR", "#ENFORCER", "#ESPERANT", "#EUROS", "#FAGGIO", "#FBIRANCH", "#FBITRUCK", "#FCR900", "#FELTZER", "#FIRETRUK", "#FLASH", "#FLATBED", "#FORKLIFT", "#FORTUNE", "#FREEWAY", "#GLENDALE", "#GLENSHIT", "#GREENWOO", "#GRENADE", "#HERMES", "#HOTDOG", "#HOTKNIFE", "#HOTRINA", "#HOTRINB", "#HOTRING", "#HUNTER", "#HUNTLEY", "#HUSTLER", "#HYDRA", "#INFERNUS", "#INTRUDER", "#JESTER", "#JETMAX", "#JOURNEY", "#KART", "#LANDSTAL", "#LAUNCH", "#MAJESTIC", "#MANANA", "#MARQUIS", "#MAVERICK", "#MERIT", "#MESA", "#MONSTER", "#MONSTERA", "#MONSTERB", "#MOONBEAM", "#MOWER", "#MRWHOOP", "#MTBIKE", "#MULE", "#NEBULA", "#NEVADA", "#NEWSVAN", "#NRG500", "#OCEANIC", "#PACKER", "#PATRIOT", "#PCJ600", "#PEREN", "#PETRO", "#PETROTR", "#PHOENIX", "#PICADOR", "#PIZZABOY", "#POLMAV", "#PONY", "#PREDATOR", "#PREMIER", "#PREVION", "#PRIMO", "#QUAD", "#RAINDANC", "#RANCHER", "#RCBANDIT", "#RCBARON", "#RCCAM", "#RCGOBLIN", "#RCRAIDER", "#RCTIGER", "#RDTRAIN", "#REEFER", "#REGINA", "#REMINGTN", "#RHINO", "#RNCHLURE", "#ROMERO", "#RUMPO", "#RUSTLER", "#SABRE", "#SADLER", "#SADLSHIT", "#SANCHEZ", "#SANDKING", "#SAVANNA", "#SECURICA", "#SENTINEL", "#SHAMAL", "#SLAMVAN", "#SPARROW", "#SPEEDER", "#SQUALO", "#STAFFORD", "#STALLION", "#STRATUM", "#STREAK", "#STREAKC", "#STRETCH", "#STUNT", "#SULTAN", "#SUNRISE", "#SUPERGT", "#SWATVAN", "#TAHOMA", "#TAMPA", "#TAXI", "#TORNADO", "#TOWTRUCK", "#TRACTOR", "#TRAM", "#TRASH", "#TRIADA", "#TRIADA", "#TRIADB", "#TROPIC", "#TUG", "#TUGSTAIR", "#TURISMO", "#URANUS", "#UTILITY", "#VINCENT", "#VIRGO", "#VOODOO", "#VORTEX", "#WALTON", "#WASHING", "#WAYFARER", "#WILLARD", "#WINDSOR", "#YANKEE", "#YOSEMITE", "#ZR350"})
        Me.ComboBox1.Location = New System.Drawing.Point(69, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(207, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(69, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(207, 20)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(69, 68)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(207, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(201, 94)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Generate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(120, 94)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "About"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 127)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cleo Spawner Maker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
