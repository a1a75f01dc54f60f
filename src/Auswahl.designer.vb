<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Auswahl
      Inherits System.Windows.Forms.Form

      'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
      <System.Diagnostics.DebuggerNonUserCode()> _
      Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso components IsNot Nothing Then
                  components.Dispose()
            End If
            MyBase.Dispose(disposing)
      End Sub

      'Wird vom Windows Form-Designer benötigt.
      Private components As System.ComponentModel.IContainer

      'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
      'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
      'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
      <System.Diagnostics.DebuggerStepThrough()> _
      Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Auswahl))
            Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
            Me.Cancel_Button = New System.Windows.Forms.Button()
            Me.OK_Button = New System.Windows.Forms.Button()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.RadioButton1 = New System.Windows.Forms.RadioButton()
            Me.RadioButton2 = New System.Windows.Forms.RadioButton()
            Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
            Me.use_wizard = New System.Windows.Forms.CheckBox()
            Me.ComboBox1 = New System.Windows.Forms.ComboBox()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.RadioButton3 = New System.Windows.Forms.RadioButton()
            Me.RadioButton4 = New System.Windows.Forms.RadioButton()
            Me.dis_auto_up = New System.Windows.Forms.CheckBox()
            Me.RadioButton5 = New System.Windows.Forms.RadioButton()
            Me.RadioButton6 = New System.Windows.Forms.RadioButton()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.PictureBox1 = New System.Windows.Forms.PictureBox()
            Me.RadioButton7 = New System.Windows.Forms.RadioButton()
            Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
            Me.TableLayoutPanel1.SuspendLayout()
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'TableLayoutPanel1
            '
            resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
            Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
            Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
            Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
            '
            'Cancel_Button
            '
            resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
            Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Cancel_Button.Name = "Cancel_Button"
            '
            'OK_Button
            '
            resources.ApplyResources(Me.OK_Button, "OK_Button")
            Me.OK_Button.Name = "OK_Button"
            '
            'Label1
            '
            resources.ApplyResources(Me.Label1, "Label1")
            Me.Label1.Name = "Label1"
            '
            'RadioButton1
            '
            resources.ApplyResources(Me.RadioButton1, "RadioButton1")
            Me.RadioButton1.Name = "RadioButton1"
            Me.RadioButton1.TabStop = True
            Me.ToolTip1.SetToolTip(Me.RadioButton1, resources.GetString("RadioButton1.ToolTip"))
            Me.RadioButton1.UseVisualStyleBackColor = True
            '
            'RadioButton2
            '
            resources.ApplyResources(Me.RadioButton2, "RadioButton2")
            Me.RadioButton2.Name = "RadioButton2"
            Me.RadioButton2.TabStop = True
            Me.ToolTip1.SetToolTip(Me.RadioButton2, resources.GetString("RadioButton2.ToolTip"))
            Me.RadioButton2.UseVisualStyleBackColor = True
            '
            'ToolTip1
            '
            Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
            Me.ToolTip1.IsBalloon = True
            '
            'use_wizard
            '
            resources.ApplyResources(Me.use_wizard, "use_wizard")
            Me.use_wizard.Name = "use_wizard"
            Me.ToolTip1.SetToolTip(Me.use_wizard, resources.GetString("use_wizard.ToolTip"))
            Me.use_wizard.UseVisualStyleBackColor = True
            '
            'ComboBox1
            '
            Me.ComboBox1.FormattingEnabled = True
            Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1")})
            resources.ApplyResources(Me.ComboBox1, "ComboBox1")
            Me.ComboBox1.Name = "ComboBox1"
            '
            'Label3
            '
            resources.ApplyResources(Me.Label3, "Label3")
            Me.Label3.Name = "Label3"
            '
            'RadioButton3
            '
            resources.ApplyResources(Me.RadioButton3, "RadioButton3")
            Me.RadioButton3.Name = "RadioButton3"
            Me.RadioButton3.TabStop = True
            Me.RadioButton3.UseVisualStyleBackColor = True
            '
            'RadioButton4
            '
            resources.ApplyResources(Me.RadioButton4, "RadioButton4")
            Me.RadioButton4.Name = "RadioButton4"
            Me.RadioButton4.TabStop = True
            Me.RadioButton4.UseVisualStyleBackColor = True
            '
            'dis_auto_up
            '
            resources.ApplyResources(Me.dis_auto_up, "dis_auto_up")
            Me.dis_auto_up.Name = "dis_auto_up"
            Me.dis_auto_up.UseVisualStyleBackColor = True
            '
            'RadioButton5
            '
            resources.ApplyResources(Me.RadioButton5, "RadioButton5")
            Me.RadioButton5.Name = "RadioButton5"
            Me.RadioButton5.TabStop = True
            Me.RadioButton5.UseVisualStyleBackColor = True
            '
            'RadioButton6
            '
            resources.ApplyResources(Me.RadioButton6, "RadioButton6")
            Me.RadioButton6.Name = "RadioButton6"
            Me.RadioButton6.TabStop = True
            Me.RadioButton6.UseVisualStyleBackColor = True
            '
            'Label2
            '
            Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
            resources.ApplyResources(Me.Label2, "Label2")
            Me.Label2.Name = "Label2"
            '
            'PictureBox1
            '
            resources.ApplyResources(Me.PictureBox1, "PictureBox1")
            Me.PictureBox1.Name = "PictureBox1"
            Me.PictureBox1.TabStop = False
            '
            'RadioButton7
            '
            resources.ApplyResources(Me.RadioButton7, "RadioButton7")
            Me.RadioButton7.Name = "RadioButton7"
            Me.RadioButton7.TabStop = True
            Me.RadioButton7.UseVisualStyleBackColor = True
            '
            'BackgroundWorker1
            '
            '
            'Auswahl
            '
            resources.ApplyResources(Me, "$this")
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
            Me.CancelButton = Me.Cancel_Button
            Me.Controls.Add(Me.RadioButton7)
            Me.Controls.Add(Me.PictureBox1)
            Me.Controls.Add(Me.use_wizard)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.RadioButton6)
            Me.Controls.Add(Me.RadioButton5)
            Me.Controls.Add(Me.dis_auto_up)
            Me.Controls.Add(Me.RadioButton4)
            Me.Controls.Add(Me.RadioButton3)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.ComboBox1)
            Me.Controls.Add(Me.RadioButton2)
            Me.Controls.Add(Me.RadioButton1)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.TableLayoutPanel1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "Auswahl"
            Me.TableLayoutPanel1.ResumeLayout(False)
            CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

      End Sub
      Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
      Friend WithEvents OK_Button As System.Windows.Forms.Button
      Friend WithEvents Cancel_Button As System.Windows.Forms.Button
      Friend WithEvents Label1 As System.Windows.Forms.Label
      Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
      Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
      Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
      Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
      Friend WithEvents Label3 As System.Windows.Forms.Label
      Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
      Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
      Friend WithEvents dis_auto_up As System.Windows.Forms.CheckBox
      Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
      Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
      Friend WithEvents Label2 As System.Windows.Forms.Label
      Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
      Friend WithEvents use_wizard As System.Windows.Forms.CheckBox
      Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
      Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton

End Class
