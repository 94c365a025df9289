<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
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

  Private components As System.ComponentModel.IContainer

  Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
  Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents Label16 As System.Windows.Forms.Label
  Friend WithEvents Label21 As System.Windows.Forms.Label
  Friend WithEvents Label22 As System.Windows.Forms.Label
  Friend WithEvents Label23 As System.Windows.Forms.Label
  Friend WithEvents Label25 As System.Windows.Forms.Label
  Friend WithEvents Label26 As System.Windows.Forms.Label
  Friend WithEvents Label27 As System.Windows.Forms.Label
  Friend WithEvents Label29 As System.Windows.Forms.Label
  Friend WithEvents Label30 As System.Windows.Forms.Label
  Friend WithEvents Label31 As System.Windows.Forms.Label
  Friend WithEvents Panel6 As System.Windows.Forms.Panel
  Friend WithEvents Panel7 As System.Windows.Forms.Panel
  Friend WithEvents Panel8 As System.Windows.Forms.Panel
  Friend WithEvents Panel9 As System.Windows.Forms.Panel
  Friend WithEvents Panel10 As System.Windows.Forms.Panel
  Friend WithEvents Panel11 As System.Windows.Forms.Panel
  Friend WithEvents Panel12 As System.Windows.Forms.Panel
  Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
  Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button

  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.Panel6 = New System.Windows.Forms.Panel()
    Me.ComboBox10 = New System.Windows.Forms.ComboBox()
    Me.ComboBox1 = New System.Windows.Forms.ComboBox()
    Me.ComboBox15 = New System.Windows.Forms.ComboBox()
    Me.ComboBox16 = New System.Windows.Forms.ComboBox()
    Me.ComboBox17 = New System.Windows.Forms.ComboBox()
    Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
    Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
    Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
    Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
    Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.CheckBox2 = New System.Windows.Forms.CheckBox()
    Me.CheckBox3 = New System.Windows.Forms.CheckBox()
    Me.CheckBox4 = New System.Windows.Forms.CheckBox()
    Me.ComboBox2 = New System.Windows.Forms.ComboBox()
    Me.ComboBox3 = New System.Windows.Forms.ComboBox()
    Me.ComboBox11 = New System.Windows.Forms.ComboBox()
    Me.Panel3 = New System.Windows.Forms.Panel()
    Me.CheckBox5 = New System.Windows.Forms.CheckBox()
    Me.CheckBox6 = New System.Windows.Forms.CheckBox()
    Me.CheckBox7 = New System.Windows.Forms.CheckBox()
    Me.CheckBox8 = New System.Windows.Forms.CheckBox()
    Me.ComboBox5 = New System.Windows.Forms.ComboBox()
    Me.ComboBox6 = New System.Windows.Forms.ComboBox()
    Me.ComboBox4 = New System.Windows.Forms.ComboBox()
    Me.Panel4 = New System.Windows.Forms.Panel()
    Me.CheckBox9 = New System.Windows.Forms.CheckBox()
    Me.CheckBox10 = New System.Windows.Forms.CheckBox()
    Me.CheckBox11 = New System.Windows.Forms.CheckBox()
    Me.CheckBox12 = New System.Windows.Forms.CheckBox()
    Me.ComboBox8 = New System.Windows.Forms.ComboBox()
    Me.ComboBox9 = New System.Windows.Forms.ComboBox()
    Me.ComboBox7 = New System.Windows.Forms.ComboBox()
    Me.Panel5 = New System.Windows.Forms.Panel()
    Me.CheckBox13 = New System.Windows.Forms.CheckBox()
    Me.CheckBox14 = New System.Windows.Forms.CheckBox()
    Me.CheckBox15 = New System.Windows.Forms.CheckBox()
    Me.CheckBox16 = New System.Windows.Forms.CheckBox()
    Me.ComboBox13 = New System.Windows.Forms.ComboBox()
    Me.ComboBox14 = New System.Windows.Forms.ComboBox()
    Me.ComboBox12 = New System.Windows.Forms.ComboBox()
    Me.Button6 = New System.Windows.Forms.Button()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Panel7 = New System.Windows.Forms.Panel()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Panel8 = New System.Windows.Forms.Panel()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Panel9 = New System.Windows.Forms.Panel()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.Label23 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Panel10 = New System.Windows.Forms.Panel()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.Panel15 = New System.Windows.Forms.Panel()
    Me.Label61 = New System.Windows.Forms.Label()
    Me.Panel11 = New System.Windows.Forms.Panel()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.Label30 = New System.Windows.Forms.Label()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.Panel13 = New System.Windows.Forms.Panel()
    Me.Label53 = New System.Windows.Forms.Label()
    Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
    Me.Panel12 = New System.Windows.Forms.Panel()
    Me.Label56 = New System.Windows.Forms.Label()
    Me.Label59 = New System.Windows.Forms.Label()
    Me.Panel14 = New System.Windows.Forms.Panel()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.Button5 = New System.Windows.Forms.Button()
    Me.Button9 = New System.Windows.Forms.Button()
    Me.Button10 = New System.Windows.Forms.Button()
    Me.Button11 = New System.Windows.Forms.Button()
    Me.Button12 = New System.Windows.Forms.Button()
    Me.Button13 = New System.Windows.Forms.Button()
    Me.Button14 = New System.Windows.Forms.Button()
    Me.Button15 = New System.Windows.Forms.Button()
    Me.Button16 = New System.Windows.Forms.Button()
    Me.Button17 = New System.Windows.Forms.Button()
    Me.Button18 = New System.Windows.Forms.Button()
    Me.Button19 = New System.Windows.Forms.Button()
    Me.RadioButton1 = New System.Windows.Forms.RadioButton()
    Me.RadioButton2 = New System.Windows.Forms.RadioButton()
    Me.CheckBox17 = New System.Windows.Forms.CheckBox()
    Me.Button8 = New System.Windows.Forms.Button()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Button7 = New System.Windows.Forms.Button()
    Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape(Me.ShapeContainer2)
    Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape(Me.ShapeContainer2)
    Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape(Me.ShapeContainer2)
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.Timerspillet = New System.Windows.Forms.Timer(Me.components)
    Me.Panel6.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.Panel3.SuspendLayout()
    Me.Panel4.SuspendLayout()
    Me.Panel5.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.Panel7.SuspendLayout()
    Me.Panel8.SuspendLayout()
    Me.Panel9.SuspendLayout()
    Me.Panel10.SuspendLayout()
    Me.Panel15.SuspendLayout()
    Me.Panel11.SuspendLayout()
    Me.Panel13.SuspendLayout()
    Me.Panel12.SuspendLayout()
    Me.Panel14.SuspendLayout()
    Me.SuspendLayout()
    'Panel6
    '
    Me.Panel6.Location = New System.Drawing.Point(12, 12)
    Me.Panel6.Name = "Panel6"
    Me.Panel6.Size = New System.Drawing.Size(776, 150)
    '
    Me.Panel6.Controls.Add(Me.ComboBox10)
    Me.Panel6.Controls.Add(Me.ComboBox1)
    Me.Panel6.Controls.Add(Me.ComboBox15)
    Me.Panel6.Controls.Add(Me.ComboBox16)
    Me.Panel6.Controls.Add(Me.ComboBox17)
    Me.Panel6.Controls.Add(Me.RichTextBox4)
    Me.Panel6.Controls.Add(Me.LinkLabel4)
    Me.Panel6.Controls.Add(Me.LinkLabel5)
    Me.Panel6.Controls.Add(Me.LinkLabel6)
    Me.Panel6.Controls.Add(Me.LinkLabel7)
    'ComboBox10
    '
    Me.ComboBox10.Items.AddRange(New Object() {"Rigtig/Forkert", "Point", "Last man standing"})
    Me.ComboBox10.Location = New System.Drawing.Point(10, 10)
    Me.ComboBox10.Name = "ComboBox10"
    Me.ComboBox10.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox10.Text = "Vælg spiltype"
    '
    'ComboBox1
    '
    Me.ComboBox1.Items.AddRange(New Object() {"1 spiller", "2 spillere", "3 spillere", "4 spillere"})
    Me.ComboBox1.Location = New System.Drawing.Point(10, 40)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox1.Text = "Vælg antal spillere"
    '
    'ComboBox15
    '
    Me.ComboBox15.Items.AddRange(New Object() {"Knapper m. svar", "Tastatur"})
    Me.ComboBox15.Location = New System.Drawing.Point(200, 10)
    Me.ComboBox15.Name = "ComboBox15"
    Me.ComboBox15.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox15.Text = "Vælg type"
    '
    'ComboBox16
    '
    Me.ComboBox16.Items.AddRange(New Object() {"Lodret", "Vandret"})
    Me.ComboBox16.Location = New System.Drawing.Point(200, 40)
    Me.ComboBox16.Name = "ComboBox16"
    Me.ComboBox16.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox16.Text = "Vælg type"
    '
    'ComboBox17
    '
    Me.ComboBox17.Items.AddRange(New Object() {"1 min.", "2 min.", "5 min.", "10 min."})
    Me.ComboBox17.Location = New System.Drawing.Point(390, 10)
    Me.ComboBox17.Name = "ComboBox17"
    Me.ComboBox17.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox17.Text = "Vælg spilletid (min.)"
    '
    'RichTextBox4
    '
    Me.RichTextBox4.ReadOnly = True
    Me.RichTextBox4.Location = New System.Drawing.Point(10, 72)
    Me.RichTextBox4.Name = "RichTextBox4"
    Me.RichTextBox4.Size = New System.Drawing.Size(560, 68)
    '
    'LinkLabel4
    '
    Me.LinkLabel4.AutoSize = True
    Me.LinkLabel4.Location = New System.Drawing.Point(600, 10)
    Me.LinkLabel4.Name = "LinkLabel4"
    Me.LinkLabel4.Text = "YouTube"
    '
    'LinkLabel5
    '
    Me.LinkLabel5.AutoSize = True
    Me.LinkLabel5.Location = New System.Drawing.Point(600, 35)
    Me.LinkLabel5.Name = "LinkLabel5"
    Me.LinkLabel5.Text = "Twitter"
    '
    'LinkLabel6
    '
    Me.LinkLabel6.AutoSize = True
    Me.LinkLabel6.Location = New System.Drawing.Point(600, 60)
    Me.LinkLabel6.Name = "LinkLabel6"
    Me.LinkLabel6.Text = "Facebook"
    '
    'LinkLabel7
    '
    Me.LinkLabel7.AutoSize = True
    Me.LinkLabel7.Location = New System.Drawing.Point(600, 85)
    Me.LinkLabel7.Name = "LinkLabel7"
    Me.LinkLabel7.Text = "Hjemmeside"
    '
    'Panel2
    '
    Me.Panel2.Location = New System.Drawing.Point(12, 170)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(188, 135)
    '
    Me.Panel2.Controls.Add(Me.CheckBox1)
    Me.Panel2.Controls.Add(Me.CheckBox2)
    Me.Panel2.Controls.Add(Me.CheckBox3)
    Me.Panel2.Controls.Add(Me.CheckBox4)
    Me.Panel2.Controls.Add(Me.ComboBox2)
    Me.Panel2.Controls.Add(Me.ComboBox3)
    Me.Panel2.Controls.Add(Me.ComboBox11)
    'CheckBox1
    '
    Me.CheckBox1.Location = New System.Drawing.Point(10, 10)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox1.Text = "+"
    '
    'CheckBox2
    '
    Me.CheckBox2.Location = New System.Drawing.Point(52, 10)
    Me.CheckBox2.Name = "CheckBox2"
    Me.CheckBox2.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox2.Text = "-"
    '
    'CheckBox3
    '
    Me.CheckBox3.Location = New System.Drawing.Point(94, 10)
    Me.CheckBox3.Name = "CheckBox3"
    Me.CheckBox3.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox3.Text = "*"
    '
    'CheckBox4
    '
    Me.CheckBox4.Location = New System.Drawing.Point(136, 10)
    Me.CheckBox4.Name = "CheckBox4"
    Me.CheckBox4.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox4.Text = ":"
    '
    'ComboBox2
    '
    Me.ComboBox2.Items.AddRange(New Object() {"1-10", "1-20", "1-100", "1-1000", "2-5", "2", "3", "4", "5", "6", "7", "8", "9"})
    Me.ComboBox2.Location = New System.Drawing.Point(4, 42)
    Me.ComboBox2.Name = "ComboBox2"
    Me.ComboBox2.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox2.Text = "Vælg talområde"
    '
    'ComboBox3
    '
    Me.ComboBox3.Items.AddRange(New Object() {"Ingen nedtælling", "10 sek.", "20 sek.", "30 sek.", "60 sek."})
    Me.ComboBox3.Location = New System.Drawing.Point(4, 72)
    Me.ComboBox3.Name = "ComboBox3"
    Me.ComboBox3.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox3.Text = "Ingen nedtælling"
    '
    'ComboBox11
    '
    Me.ComboBox11.Items.AddRange(New Object() {"Med overgang", "Uden overgang"})
    Me.ComboBox11.Location = New System.Drawing.Point(4, 102)
    Me.ComboBox11.Name = "ComboBox11"
    Me.ComboBox11.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox11.Text = "Med overgang"
    '
    'Panel3
    '
    Me.Panel3.Location = New System.Drawing.Point(206, 170)
    Me.Panel3.Name = "Panel3"
    Me.Panel3.Size = New System.Drawing.Size(188, 135)
    '
    Me.Panel3.Controls.Add(Me.CheckBox5)
    Me.Panel3.Controls.Add(Me.CheckBox6)
    Me.Panel3.Controls.Add(Me.CheckBox7)
    Me.Panel3.Controls.Add(Me.CheckBox8)
    Me.Panel3.Controls.Add(Me.ComboBox5)
    Me.Panel3.Controls.Add(Me.ComboBox6)
    Me.Panel3.Controls.Add(Me.ComboBox4)
    'CheckBox5
    '
    Me.CheckBox5.Location = New System.Drawing.Point(10, 10)
    Me.CheckBox5.Name = "CheckBox5"
    Me.CheckBox5.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox5.Text = "+"
    '
    'CheckBox6
    '
    Me.CheckBox6.Location = New System.Drawing.Point(52, 10)
    Me.CheckBox6.Name = "CheckBox6"
    Me.CheckBox6.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox6.Text = "-"
    '
    'CheckBox7
    '
    Me.CheckBox7.Location = New System.Drawing.Point(94, 10)
    Me.CheckBox7.Name = "CheckBox7"
    Me.CheckBox7.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox7.Text = "*"
    '
    'CheckBox8
    '
    Me.CheckBox8.Location = New System.Drawing.Point(136, 10)
    Me.CheckBox8.Name = "CheckBox8"
    Me.CheckBox8.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox8.Text = ":"
    '
    'ComboBox5
    '
    Me.ComboBox5.Items.AddRange(New Object() {"1-10", "1-20", "1-100", "1-1000", "2-5", "2", "3", "4", "5", "6", "7", "8", "9"})
    Me.ComboBox5.Location = New System.Drawing.Point(4, 42)
    Me.ComboBox5.Name = "ComboBox5"
    Me.ComboBox5.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox5.Text = "Vælg talområde"
    '
    'ComboBox6
    '
    Me.ComboBox6.Items.AddRange(New Object() {"Ingen nedtælling", "10 sek.", "20 sek.", "30 sek.", "60 sek."})
    Me.ComboBox6.Location = New System.Drawing.Point(4, 72)
    Me.ComboBox6.Name = "ComboBox6"
    Me.ComboBox6.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox6.Text = "Ingen nedtælling"
    '
    'ComboBox4
    '
    Me.ComboBox4.Items.AddRange(New Object() {"Med overgang", "Uden overgang"})
    Me.ComboBox4.Location = New System.Drawing.Point(4, 102)
    Me.ComboBox4.Name = "ComboBox4"
    Me.ComboBox4.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox4.Text = "Med overgang"
    '
    'Panel4
    '
    Me.Panel4.Location = New System.Drawing.Point(400, 170)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(188, 135)
    '
    Me.Panel4.Controls.Add(Me.CheckBox9)
    Me.Panel4.Controls.Add(Me.CheckBox10)
    Me.Panel4.Controls.Add(Me.CheckBox11)
    Me.Panel4.Controls.Add(Me.CheckBox12)
    Me.Panel4.Controls.Add(Me.ComboBox8)
    Me.Panel4.Controls.Add(Me.ComboBox9)
    Me.Panel4.Controls.Add(Me.ComboBox7)
    'CheckBox9
    '
    Me.CheckBox9.Location = New System.Drawing.Point(10, 10)
    Me.CheckBox9.Name = "CheckBox9"
    Me.CheckBox9.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox9.Text = "+"
    '
    'CheckBox10
    '
    Me.CheckBox10.Location = New System.Drawing.Point(52, 10)
    Me.CheckBox10.Name = "CheckBox10"
    Me.CheckBox10.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox10.Text = "-"
    '
    'CheckBox11
    '
    Me.CheckBox11.Location = New System.Drawing.Point(94, 10)
    Me.CheckBox11.Name = "CheckBox11"
    Me.CheckBox11.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox11.Text = "*"
    '
    'CheckBox12
    '
    Me.CheckBox12.Location = New System.Drawing.Point(136, 10)
    Me.CheckBox12.Name = "CheckBox12"
    Me.CheckBox12.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox12.Text = ":"
    '
    'ComboBox8
    '
    Me.ComboBox8.Items.AddRange(New Object() {"1-10", "1-20", "1-100", "1-1000", "2-5", "2", "3", "4", "5", "6", "7", "8", "9"})
    Me.ComboBox8.Location = New System.Drawing.Point(4, 42)
    Me.ComboBox8.Name = "ComboBox8"
    Me.ComboBox8.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox8.Text = "Vælg talområde"
    '
    'ComboBox9
    '
    Me.ComboBox9.Items.AddRange(New Object() {"Ingen nedtælling", "10 sek.", "20 sek.", "30 sek.", "60 sek."})
    Me.ComboBox9.Location = New System.Drawing.Point(4, 72)
    Me.ComboBox9.Name = "ComboBox9"
    Me.ComboBox9.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox9.Text = "Ingen nedtælling"
    '
    'ComboBox7
    '
    Me.ComboBox7.Items.AddRange(New Object() {"Med overgang", "Uden overgang"})
    Me.ComboBox7.Location = New System.Drawing.Point(4, 102)
    Me.ComboBox7.Name = "ComboBox7"
    Me.ComboBox7.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox7.Text = "Med overgang"
    '
    'Panel5
    '
    Me.Panel5.Location = New System.Drawing.Point(594, 170)
    Me.Panel5.Name = "Panel5"
    Me.Panel5.Size = New System.Drawing.Size(188, 135)
    '
    Me.Panel5.Controls.Add(Me.CheckBox13)
    Me.Panel5.Controls.Add(Me.CheckBox14)
    Me.Panel5.Controls.Add(Me.CheckBox15)
    Me.Panel5.Controls.Add(Me.CheckBox16)
    Me.Panel5.Controls.Add(Me.ComboBox13)
    Me.Panel5.Controls.Add(Me.ComboBox14)
    Me.Panel5.Controls.Add(Me.ComboBox12)
    'CheckBox13
    '
    Me.CheckBox13.Location = New System.Drawing.Point(10, 10)
    Me.CheckBox13.Name = "CheckBox13"
    Me.CheckBox13.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox13.Text = "+"
    '
    'CheckBox14
    '
    Me.CheckBox14.Location = New System.Drawing.Point(52, 10)
    Me.CheckBox14.Name = "CheckBox14"
    Me.CheckBox14.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox14.Text = "-"
    '
    'CheckBox15
    '
    Me.CheckBox15.Location = New System.Drawing.Point(94, 10)
    Me.CheckBox15.Name = "CheckBox15"
    Me.CheckBox15.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox15.Text = "*"
    '
    'CheckBox16
    '
    Me.CheckBox16.Location = New System.Drawing.Point(136, 10)
    Me.CheckBox16.Name = "CheckBox16"
    Me.CheckBox16.Size = New System.Drawing.Size(40, 24)
    Me.CheckBox16.Text = ":"
    '
    'ComboBox13
    '
    Me.ComboBox13.Items.AddRange(New Object() {"1-10", "1-20", "1-100", "1-1000", "2-5", "2", "3", "4", "5", "6", "7", "8", "9"})
    Me.ComboBox13.Location = New System.Drawing.Point(4, 42)
    Me.ComboBox13.Name = "ComboBox13"
    Me.ComboBox13.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox13.Text = "Vælg talområde"
    '
    'ComboBox14
    '
    Me.ComboBox14.Items.AddRange(New Object() {"Ingen nedtælling", "10 sek.", "20 sek.", "30 sek.", "60 sek."})
    Me.ComboBox14.Location = New System.Drawing.Point(4, 72)
    Me.ComboBox14.Name = "ComboBox14"
    Me.ComboBox14.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox14.Text = "Ingen nedtælling"
    '
    'ComboBox12
    '
    Me.ComboBox12.Items.AddRange(New Object() {"Med overgang", "Uden overgang"})
    Me.ComboBox12.Location = New System.Drawing.Point(4, 102)
    Me.ComboBox12.Name = "ComboBox12"
    Me.ComboBox12.Size = New System.Drawing.Size(180, 21)
    Me.ComboBox12.Text = "Med overgang"
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(12, 320)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(100, 30)
    Me.Button6.Text = "Start"
    '
    'Panel1
    '
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(800, 530)
    '
    Me.Panel1.Controls.Add(Me.Panel7)
    Me.Panel1.Controls.Add(Me.Panel8)
    Me.Panel1.Controls.Add(Me.Panel9)
    Me.Panel1.Controls.Add(Me.Panel10)
    Me.Panel1.Controls.Add(Me.Panel15)
    Me.Panel1.Controls.Add(Me.Panel11)
    Me.Panel1.Controls.Add(Me.Panel12)
    Me.Panel1.Controls.Add(Me.Panel14)
    Me.Panel1.Controls.Add(Me.Label16)
    Me.Panel1.Controls.Add(Me.Button2)
    Me.Panel1.Controls.Add(Me.Button3)
    Me.Panel1.Controls.Add(Me.Button4)
    Me.Panel1.Controls.Add(Me.Button5)
    Me.Panel1.Controls.Add(Me.Button9)
    Me.Panel1.Controls.Add(Me.Button10)
    Me.Panel1.Controls.Add(Me.Button11)
    Me.Panel1.Controls.Add(Me.Button12)
    Me.Panel1.Controls.Add(Me.Button13)
    Me.Panel1.Controls.Add(Me.Button14)
    Me.Panel1.Controls.Add(Me.Button15)
    Me.Panel1.Controls.Add(Me.Button16)
    Me.Panel1.Controls.Add(Me.Button17)
    Me.Panel1.Controls.Add(Me.Button18)
    Me.Panel1.Controls.Add(Me.Button19)
    Me.Panel1.Controls.Add(Me.RadioButton1)
    Me.Panel1.Controls.Add(Me.RadioButton2)
    Me.Panel1.Controls.Add(Me.CheckBox17)
    Me.Panel1.Controls.Add(Me.Button8)
    Me.Panel1.Controls.Add(Me.Button1)
    'Panel7
    '
    Me.Panel7.BackgroundImage = Global.Regnemaskinen.My.Resources.Resources.pointspiller1
    Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel7.Location = New System.Drawing.Point(5, 19)
    Me.Panel7.Name = "Panel7"
    Me.Panel7.Size = New System.Drawing.Size(140, 80)
    '
    Me.Panel7.Controls.Add(Me.Label1)
    Me.Panel7.Controls.Add(Me.Label2)
    Me.Panel7.Controls.Add(Me.Label3)
    Me.Panel7.Controls.Add(Me.Label4)
    Me.Panel7.Controls.Add(Me.Label12)
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Location = New System.Drawing.Point(10, 30)
    Me.Label1.Name = "Label1"
    Me.Label1.Text = "Rigtig"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Location = New System.Drawing.Point(79, 30)
    Me.Label2.Name = "Label2"
    Me.Label2.Text = "0"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Location = New System.Drawing.Point(10, 49)
    Me.Label3.Name = "Label3"
    Me.Label3.Text = "Forkert"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Location = New System.Drawing.Point(79, 49)
    Me.Label4.Name = "Label4"
    Me.Label4.Text = "0"
    '
    'Label12
    '
    Me.Label12.AutoSize = True
    Me.Label12.BackColor = System.Drawing.Color.Transparent
    Me.Label12.Location = New System.Drawing.Point(10, 10)
    Me.Label12.Name = "Label12"
    '
    'Panel8
    '
    Me.Panel8.BackgroundImage = Global.Regnemaskinen.My.Resources.Resources.pointspiller2
    Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel8.Location = New System.Drawing.Point(5, 103)
    Me.Panel8.Name = "Panel8"
    Me.Panel8.Size = New System.Drawing.Size(140, 80)
    '
    Me.Panel8.Controls.Add(Me.Label5)
    Me.Panel8.Controls.Add(Me.Label6)
    Me.Panel8.Controls.Add(Me.Label7)
    Me.Panel8.Controls.Add(Me.Label8)
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.Location = New System.Drawing.Point(10, 30)
    Me.Label5.Name = "Label5"
    Me.Label5.Text = "Rigtig"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.BackColor = System.Drawing.Color.Transparent
    Me.Label6.Location = New System.Drawing.Point(79, 30)
    Me.Label6.Name = "Label6"
    Me.Label6.Text = "0"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Location = New System.Drawing.Point(10, 49)
    Me.Label7.Name = "Label7"
    Me.Label7.Text = "Forkert"
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.BackColor = System.Drawing.Color.Transparent
    Me.Label8.Location = New System.Drawing.Point(79, 49)
    Me.Label8.Name = "Label8"
    Me.Label8.Text = "0"
    '
    'Panel9
    '
    Me.Panel9.BackgroundImage = Global.Regnemaskinen.My.Resources.Resources.pointspiller3
    Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel9.Location = New System.Drawing.Point(5, 194)
    Me.Panel9.Name = "Panel9"
    Me.Panel9.Size = New System.Drawing.Size(140, 80)
    '
    Me.Panel9.Controls.Add(Me.Label21)
    Me.Panel9.Controls.Add(Me.Label22)
    Me.Panel9.Controls.Add(Me.Label23)
    Me.Panel9.Controls.Add(Me.Label24)
    'Label21
    '
    Me.Label21.AutoSize = True
    Me.Label21.BackColor = System.Drawing.Color.Transparent
    Me.Label21.Location = New System.Drawing.Point(10, 30)
    Me.Label21.Name = "Label21"
    Me.Label21.Text = "Rigtig"
    '
    'Label22
    '
    Me.Label22.AutoSize = True
    Me.Label22.BackColor = System.Drawing.Color.Transparent
    Me.Label22.Location = New System.Drawing.Point(79, 30)
    Me.Label22.Name = "Label22"
    Me.Label22.Text = "0"
    '
    'Label23
    '
    Me.Label23.AutoSize = True
    Me.Label23.BackColor = System.Drawing.Color.Transparent
    Me.Label23.Location = New System.Drawing.Point(10, 49)
    Me.Label23.Name = "Label23"
    Me.Label23.Text = "Forkert"
    '
    'Label24
    '
    Me.Label24.AutoSize = True
    Me.Label24.BackColor = System.Drawing.Color.Transparent
    Me.Label24.Location = New System.Drawing.Point(79, 49)
    Me.Label24.Name = "Label24"
    Me.Label24.Text = "0"
    '
    'Panel10
    '
    Me.Panel10.BackgroundImage = Global.Regnemaskinen.My.Resources.Resources.pointspiller4
    Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.Panel10.Location = New System.Drawing.Point(5, 280)
    Me.Panel10.Name = "Panel10"
    Me.Panel10.Size = New System.Drawing.Size(140, 80)
    '
    Me.Panel10.Controls.Add(Me.Label25)
    Me.Panel10.Controls.Add(Me.Label26)
    Me.Panel10.Controls.Add(Me.Label27)
    Me.Panel10.Controls.Add(Me.Label28)
    'Label25
    '
    Me.Label25.AutoSize = True
    Me.Label25.BackColor = System.Drawing.Color.Transparent
    Me.Label25.Location = New System.Drawing.Point(10, 30)
    Me.Label25.Name = "Label25"
    Me.Label25.Text = "Rigtig"
    '
    'Label26
    '
    Me.Label26.AutoSize = True
    Me.Label26.BackColor = System.Drawing.Color.Transparent
    Me.Label26.Location = New System.Drawing.Point(79, 30)
    Me.Label26.Name = "Label26"
    Me.Label26.Text = "0"
    '
    'Label27
    '
    Me.Label27.AutoSize = True
    Me.Label27.BackColor = System.Drawing.Color.Transparent
    Me.Label27.Location = New System.Drawing.Point(10, 49)
    Me.Label27.Name = "Label27"
    Me.Label27.Text = "Forkert"
    '
    'Label28
    '
    Me.Label28.AutoSize = True
    Me.Label28.BackColor = System.Drawing.Color.Transparent
    Me.Label28.Location = New System.Drawing.Point(79, 49)
    Me.Label28.Name = "Label28"
    Me.Label28.Text = "0"
    '
    'Panel15
    '
    Me.Panel15.Location = New System.Drawing.Point(149, 19)
    Me.Panel15.Name = "Panel15"
    Me.Panel15.Size = New System.Drawing.Size(50, 70)
    '
    Me.Panel15.Controls.Add(Me.Label61)
    'Label61
    '
    Me.Label61.AutoSize = True
    Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
    Me.Label61.Location = New System.Drawing.Point(11, 25)
    Me.Label61.Name = "Label61"
    '
    'Panel11
    '
    Me.Panel11.Location = New System.Drawing.Point(210, 5)
    Me.Panel11.Name = "Panel11"
    Me.Panel11.Size = New System.Drawing.Size(580, 330)
    '
    Me.Panel11.Controls.Add(Me.Label29)
    Me.Panel11.Controls.Add(Me.Label30)
    Me.Panel11.Controls.Add(Me.Label31)
    Me.Panel11.Controls.Add(Me.TextBox1)
    Me.Panel11.Controls.Add(Me.PictureBox5)
    Me.Panel11.Controls.Add(Me.Panel13)
    Me.Panel11.Controls.Add(Me.ShapeContainer2)
    'Label29
    '
    Me.Label29.AutoSize = True
    Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 36!)
    Me.Label29.Location = New System.Drawing.Point(300, 40)
    Me.Label29.Name = "Label29"
    Me.Label29.Text = "Label29"
    '
    'Label30
    '
    Me.Label30.AutoSize = True
    Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 36!)
    Me.Label30.Location = New System.Drawing.Point(220, 40)
    Me.Label30.Name = "Label30"
    Me.Label30.Text = "Label30"
    '
    'Label31
    '
    Me.Label31.AutoSize = True
    Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 36!)
    Me.Label31.Location = New System.Drawing.Point(400, 40)
    Me.Label31.Name = "Label31"
    Me.Label31.Text = "Label31"
    '
    'TextBox1
    '
    Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36!)
    Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.TextBox1.Location = New System.Drawing.Point(240, 190)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(225, 62)
    '
    'PictureBox5
    '
    Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox5.Location = New System.Drawing.Point(475, 190)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(60, 60)
    '
    'Panel13
    '
    Me.Panel13.Location = New System.Drawing.Point(20, 190)
    Me.Panel13.Name = "Panel13"
    Me.Panel13.Size = New System.Drawing.Size(200, 70)
    '
    Me.Panel13.Controls.Add(Me.Label53)
    'Label53
    '
    Me.Label53.AutoSize = True
    Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 28!)
    Me.Label53.ForeColor = System.Drawing.Color.Red
    Me.Label53.Location = New System.Drawing.Point(10, 10)
    Me.Label53.Name = "Label53"
    '
    'ShapeContainer2
    '
    Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
    Me.ShapeContainer2.Name = "ShapeContainer2"
    '
    'Panel12
    '
    Me.Panel12.Location = New System.Drawing.Point(210, 340)
    Me.Panel12.Name = "Panel12"
    Me.Panel12.Size = New System.Drawing.Size(250, 50)
    '
    Me.Panel12.Controls.Add(Me.Label56)
    Me.Panel12.Controls.Add(Me.Label59)
    'Label56
    '
    Me.Label56.AutoSize = True
    Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold)
    Me.Label56.Location = New System.Drawing.Point(10, 5)
    Me.Label56.Name = "Label56"
    Me.Label56.Text = "0"
    '
    'Label59
    '
    Me.Label59.AutoSize = True
    Me.Label59.Location = New System.Drawing.Point(10, 28)
    Me.Label59.Name = "Label59"
    '
    'Panel14
    '
    Me.Panel14.Location = New System.Drawing.Point(5, 370)
    Me.Panel14.Name = "Panel14"
    Me.Panel14.Size = New System.Drawing.Size(200, 40)
    '
    Me.Panel14.Controls.Add(Me.Label10)
    Me.Panel14.Controls.Add(Me.Label9)
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold)
    Me.Label10.Location = New System.Drawing.Point(5, 8)
    Me.Label10.Name = "Label10"
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(60, 14)
    Me.Label9.Name = "Label9"
    Me.Label9.Text = "min. tilbage"
    '
    'Label16
    '
    Me.Label16.AutoSize = True
    Me.Label16.Location = New System.Drawing.Point(5, 505)
    Me.Label16.Name = "Label16"
    '
    'Button2
    '
    Me.Button2.Visible = False
    Me.Button2.Location = New System.Drawing.Point(210, 400)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(60, 40)
    '
    'Button3
    '
    Me.Button3.Visible = False
    Me.Button3.Location = New System.Drawing.Point(275, 400)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(60, 40)
    '
    'Button4
    '
    Me.Button4.Visible = False
    Me.Button4.Location = New System.Drawing.Point(340, 400)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(60, 40)
    '
    'Button5
    '
    Me.Button5.Visible = False
    Me.Button5.Location = New System.Drawing.Point(405, 400)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(60, 40)
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(480, 340)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(45, 40)
    Me.Button9.Text = "1"
    '
    'Button10
    '
    Me.Button10.Location = New System.Drawing.Point(528, 340)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(45, 40)
    Me.Button10.Text = "2"
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(576, 340)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(45, 40)
    Me.Button11.Text = "3"
    '
    'Button12
    '
    Me.Button12.Location = New System.Drawing.Point(480, 385)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(45, 40)
    Me.Button12.Text = "4"
    '
    'Button13
    '
    Me.Button13.Location = New System.Drawing.Point(528, 385)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(45, 40)
    Me.Button13.Text = "5"
    '
    'Button14
    '
    Me.Button14.Location = New System.Drawing.Point(576, 385)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(45, 40)
    Me.Button14.Text = "6"
    '
    'Button15
    '
    Me.Button15.Location = New System.Drawing.Point(480, 430)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(45, 40)
    Me.Button15.Text = "7"
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(528, 430)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(45, 40)
    Me.Button16.Text = "8"
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(576, 430)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(45, 40)
    Me.Button17.Text = "9"
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(480, 475)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(45, 40)
    Me.Button18.Text = "0"
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(528, 475)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(45, 40)
    Me.Button19.Text = "C"
    '
    'RadioButton1
    '
    Me.RadioButton1.Checked = True
    Me.RadioButton1.Location = New System.Drawing.Point(640, 340)
    Me.RadioButton1.Name = "RadioButton1"
    Me.RadioButton1.Size = New System.Drawing.Size(140, 24)
    Me.RadioButton1.Text = "Tal bagerst"
    '
    'RadioButton2
    '
    Me.RadioButton2.Location = New System.Drawing.Point(640, 364)
    Me.RadioButton2.Name = "RadioButton2"
    Me.RadioButton2.Size = New System.Drawing.Size(140, 24)
    Me.RadioButton2.Text = "Tal forrest"
    '
    'CheckBox17
    '
    Me.CheckBox17.Location = New System.Drawing.Point(640, 390)
    Me.CheckBox17.Name = "CheckBox17"
    Me.CheckBox17.Size = New System.Drawing.Size(140, 24)
    Me.CheckBox17.Text = "Læs tal højt"
    '
    'Button8
    '
    Me.Button8.Location = New System.Drawing.Point(640, 430)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(120, 45)
    Me.Button8.Text = "Svar"
    '
    'Button1
    '
    Me.Button1.Image = Global.Regnemaskinen.My.Resources.Resources.knapgroenpilhoejre
    Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button1.Location = New System.Drawing.Point(640, 430)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(120, 45)
    Me.Button1.Text = "Start"
    '
    'Button7
    '
    Me.Button7.Location = New System.Drawing.Point(680, 535)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(110, 30)
    Me.Button7.Text = "Indstillinger"
    '
    'Timer1
    '
    Me.Timer1.Interval = 1000
    '
    'Timerspillet
    '
    Me.Timerspillet.Interval = 60000
    '
    'Form1
    '
    Me.ClientSize = New System.Drawing.Size(800, 570)
    Me.Controls.Add(Me.Panel6)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Panel3)
    Me.Controls.Add(Me.Panel4)
    Me.Controls.Add(Me.Panel5)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Button7)
    Me.Name = "Form1"
    Me.Text = "Regnemaskinen"
    Me.Panel6.ResumeLayout(False)
    Me.Panel6.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.Panel2.PerformLayout()
    Me.Panel3.ResumeLayout(False)
    Me.Panel3.PerformLayout()
    Me.Panel4.ResumeLayout(False)
    Me.Panel4.PerformLayout()
    Me.Panel5.ResumeLayout(False)
    Me.Panel5.PerformLayout()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.Panel7.ResumeLayout(False)
    Me.Panel7.PerformLayout()
    Me.Panel8.ResumeLayout(False)
    Me.Panel8.PerformLayout()
    Me.Panel9.ResumeLayout(False)
    Me.Panel9.PerformLayout()
    Me.Panel10.ResumeLayout(False)
    Me.Panel10.PerformLayout()
    Me.Panel15.ResumeLayout(False)
    Me.Panel15.PerformLayout()
    Me.Panel11.ResumeLayout(False)
    Me.Panel11.PerformLayout()
    Me.Panel13.ResumeLayout(False)
    Me.Panel13.PerformLayout()
    Me.Panel12.ResumeLayout(False)
    Me.Panel12.PerformLayout()
    Me.Panel14.ResumeLayout(False)
    Me.Panel14.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
End Class
