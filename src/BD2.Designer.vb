<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BD2
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BD2))
        Me.Konfig = New System.Windows.Forms.Button()
        Me.Zeile6 = New System.Windows.Forms.Label()
        Me.CL6 = New System.Windows.Forms.Label()
        Me.Lamp6 = New System.Windows.Forms.Label()
        Me.Lab6 = New System.Windows.Forms.Label()
        Me.Lab5 = New System.Windows.Forms.Label()
        Me.Lamp5 = New System.Windows.Forms.Label()
        Me.CL5 = New System.Windows.Forms.Label()
        Me.Zeile5 = New System.Windows.Forms.Label()
        Me.Lab1 = New System.Windows.Forms.Label()
        Me.Lamp1 = New System.Windows.Forms.Label()
        Me.CL1 = New System.Windows.Forms.Label()
        Me.Zeile1 = New System.Windows.Forms.Label()
        Me.Lab3 = New System.Windows.Forms.Label()
        Me.Lamp2 = New System.Windows.Forms.Label()
        Me.CL2 = New System.Windows.Forms.Label()
        Me.Zeile3 = New System.Windows.Forms.Label()
        Me.Lab2 = New System.Windows.Forms.Label()
        Me.Lamp3 = New System.Windows.Forms.Label()
        Me.CL4 = New System.Windows.Forms.Label()
        Me.Zeile2 = New System.Windows.Forms.Label()
        Me.Lab4 = New System.Windows.Forms.Label()
        Me.Lamp4 = New System.Windows.Forms.Label()
        Me.CL3 = New System.Windows.Forms.Label()
        Me.Zeile4 = New System.Windows.Forms.Label()
        Me.Lab7 = New System.Windows.Forms.Label()
        Me.Lamp7 = New System.Windows.Forms.Label()
        Me.CL7 = New System.Windows.Forms.Label()
        Me.Zeile7 = New System.Windows.Forms.Label()
        Me.Zeit = New System.Windows.Forms.Label()
        Me.GZeit = New System.Windows.Forms.Label()
        Me.Zeile8 = New System.Windows.Forms.Label()
        Me.Ncw = New System.Windows.Forms.Label()
        Me.Datum = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Status = New System.Windows.Forms.Label()
        Me.But1 = New System.Windows.Forms.Button()
        Me.But7 = New System.Windows.Forms.Button()
        Me.But6 = New System.Windows.Forms.Button()
        Me.But5 = New System.Windows.Forms.Button()
        Me.But4 = New System.Windows.Forms.Button()
        Me.But3 = New System.Windows.Forms.Button()
        Me.But2 = New System.Windows.Forms.Button()
        Me.Zeile9 = New System.Windows.Forms.Label()
        Me.Zeile10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Layt = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TraceGroup = New System.Windows.Forms.GroupBox()
        Me.TraceStop = New System.Windows.Forms.Button()
        Me.DspCNT = New System.Windows.Forms.Label()
        Me.TraceStart = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TraceGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Konfig
        '
        Me.Konfig.Image = CType(resources.GetObject("Konfig.Image"), System.Drawing.Image)
        Me.Konfig.Location = New System.Drawing.Point(26, 1221)
        Me.Konfig.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.Konfig.Name = "Konfig"
        Me.Konfig.Size = New System.Drawing.Size(128, 44)
        Me.Konfig.TabIndex = 20
        Me.Konfig.UseVisualStyleBackColor = True
        '
        'Zeile6
        '
        Me.Zeile6.BackColor = System.Drawing.Color.White
        Me.Zeile6.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile6.Location = New System.Drawing.Point(38, 383)
        Me.Zeile6.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile6.Name = "Zeile6"
        Me.Zeile6.Size = New System.Drawing.Size(935, 71)
        Me.Zeile6.TabIndex = 28
        Me.Zeile6.Text = "Zeile6"
        '
        'CL6
        '
        Me.CL6.BackColor = System.Drawing.Color.White
        Me.CL6.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL6.Location = New System.Drawing.Point(3, 384)
        Me.CL6.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL6.Name = "CL6"
        Me.CL6.Size = New System.Drawing.Size(32, 71)
        Me.CL6.TabIndex = 33
        '
        'Lamp6
        '
        Me.Lamp6.BackColor = System.Drawing.Color.White
        Me.Lamp6.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp6.Location = New System.Drawing.Point(976, 384)
        Me.Lamp6.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp6.Name = "Lamp6"
        Me.Lamp6.Size = New System.Drawing.Size(32, 71)
        Me.Lamp6.TabIndex = 34
        '
        'Lab6
        '
        Me.Lab6.BackColor = System.Drawing.Color.White
        Me.Lab6.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab6.Location = New System.Drawing.Point(1008, 384)
        Me.Lab6.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab6.Name = "Lab6"
        Me.Lab6.Size = New System.Drawing.Size(365, 71)
        Me.Lab6.TabIndex = 35
        Me.Lab6.Text = "Label6"
        '
        'Lab5
        '
        Me.Lab5.BackColor = System.Drawing.Color.White
        Me.Lab5.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab5.Location = New System.Drawing.Point(1008, 313)
        Me.Lab5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab5.Name = "Lab5"
        Me.Lab5.Size = New System.Drawing.Size(365, 71)
        Me.Lab5.TabIndex = 39
        Me.Lab5.Text = "Label5"
        '
        'Lamp5
        '
        Me.Lamp5.BackColor = System.Drawing.Color.White
        Me.Lamp5.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp5.Location = New System.Drawing.Point(976, 313)
        Me.Lamp5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp5.Name = "Lamp5"
        Me.Lamp5.Size = New System.Drawing.Size(32, 71)
        Me.Lamp5.TabIndex = 38
        '
        'CL5
        '
        Me.CL5.BackColor = System.Drawing.Color.White
        Me.CL5.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL5.Location = New System.Drawing.Point(3, 313)
        Me.CL5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL5.Name = "CL5"
        Me.CL5.Size = New System.Drawing.Size(32, 71)
        Me.CL5.TabIndex = 37
        '
        'Zeile5
        '
        Me.Zeile5.BackColor = System.Drawing.Color.White
        Me.Zeile5.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile5.Location = New System.Drawing.Point(38, 313)
        Me.Zeile5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile5.Name = "Zeile5"
        Me.Zeile5.Size = New System.Drawing.Size(935, 71)
        Me.Zeile5.TabIndex = 36
        Me.Zeile5.Text = "Zeile5"
        '
        'Lab1
        '
        Me.Lab1.BackColor = System.Drawing.Color.White
        Me.Lab1.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab1.Location = New System.Drawing.Point(1008, 29)
        Me.Lab1.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab1.Name = "Lab1"
        Me.Lab1.Size = New System.Drawing.Size(365, 71)
        Me.Lab1.TabIndex = 43
        Me.Lab1.Text = "Label"
        '
        'Lamp1
        '
        Me.Lamp1.BackColor = System.Drawing.Color.White
        Me.Lamp1.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp1.Location = New System.Drawing.Point(976, 29)
        Me.Lamp1.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp1.Name = "Lamp1"
        Me.Lamp1.Size = New System.Drawing.Size(32, 71)
        Me.Lamp1.TabIndex = 42
        '
        'CL1
        '
        Me.CL1.BackColor = System.Drawing.Color.White
        Me.CL1.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL1.Location = New System.Drawing.Point(3, 29)
        Me.CL1.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL1.Name = "CL1"
        Me.CL1.Size = New System.Drawing.Size(32, 71)
        Me.CL1.TabIndex = 41
        '
        'Zeile1
        '
        Me.Zeile1.BackColor = System.Drawing.Color.White
        Me.Zeile1.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile1.Location = New System.Drawing.Point(38, 29)
        Me.Zeile1.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile1.Name = "Zeile1"
        Me.Zeile1.Size = New System.Drawing.Size(935, 71)
        Me.Zeile1.TabIndex = 40
        Me.Zeile1.Text = "1234567890123456789012"
        '
        'Lab3
        '
        Me.Lab3.BackColor = System.Drawing.Color.White
        Me.Lab3.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab3.Location = New System.Drawing.Point(1008, 171)
        Me.Lab3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab3.Name = "Lab3"
        Me.Lab3.Size = New System.Drawing.Size(365, 71)
        Me.Lab3.TabIndex = 47
        Me.Lab3.Text = "Label3"
        '
        'Lamp2
        '
        Me.Lamp2.BackColor = System.Drawing.Color.White
        Me.Lamp2.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp2.Location = New System.Drawing.Point(976, 100)
        Me.Lamp2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp2.Name = "Lamp2"
        Me.Lamp2.Size = New System.Drawing.Size(32, 71)
        Me.Lamp2.TabIndex = 46
        '
        'CL2
        '
        Me.CL2.BackColor = System.Drawing.Color.White
        Me.CL2.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL2.Location = New System.Drawing.Point(3, 100)
        Me.CL2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL2.Name = "CL2"
        Me.CL2.Size = New System.Drawing.Size(32, 71)
        Me.CL2.TabIndex = 45
        '
        'Zeile3
        '
        Me.Zeile3.BackColor = System.Drawing.Color.White
        Me.Zeile3.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile3.Location = New System.Drawing.Point(38, 171)
        Me.Zeile3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile3.Name = "Zeile3"
        Me.Zeile3.Size = New System.Drawing.Size(935, 71)
        Me.Zeile3.TabIndex = 44
        Me.Zeile3.Text = "Zeile3"
        '
        'Lab2
        '
        Me.Lab2.BackColor = System.Drawing.Color.White
        Me.Lab2.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab2.Location = New System.Drawing.Point(1008, 100)
        Me.Lab2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab2.Name = "Lab2"
        Me.Lab2.Size = New System.Drawing.Size(365, 71)
        Me.Lab2.TabIndex = 51
        Me.Lab2.Text = "Label2"
        '
        'Lamp3
        '
        Me.Lamp3.BackColor = System.Drawing.Color.White
        Me.Lamp3.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp3.Location = New System.Drawing.Point(976, 171)
        Me.Lamp3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp3.Name = "Lamp3"
        Me.Lamp3.Size = New System.Drawing.Size(32, 71)
        Me.Lamp3.TabIndex = 50
        '
        'CL4
        '
        Me.CL4.BackColor = System.Drawing.Color.White
        Me.CL4.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL4.Location = New System.Drawing.Point(3, 242)
        Me.CL4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL4.Name = "CL4"
        Me.CL4.Size = New System.Drawing.Size(32, 71)
        Me.CL4.TabIndex = 49
        '
        'Zeile2
        '
        Me.Zeile2.BackColor = System.Drawing.Color.White
        Me.Zeile2.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile2.Location = New System.Drawing.Point(38, 100)
        Me.Zeile2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile2.Name = "Zeile2"
        Me.Zeile2.Size = New System.Drawing.Size(935, 71)
        Me.Zeile2.TabIndex = 48
        Me.Zeile2.Text = "Zeile2"
        '
        'Lab4
        '
        Me.Lab4.BackColor = System.Drawing.Color.White
        Me.Lab4.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab4.Location = New System.Drawing.Point(1008, 242)
        Me.Lab4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab4.Name = "Lab4"
        Me.Lab4.Size = New System.Drawing.Size(365, 71)
        Me.Lab4.TabIndex = 55
        Me.Lab4.Text = "Label4"
        '
        'Lamp4
        '
        Me.Lamp4.BackColor = System.Drawing.Color.White
        Me.Lamp4.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp4.Location = New System.Drawing.Point(976, 242)
        Me.Lamp4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp4.Name = "Lamp4"
        Me.Lamp4.Size = New System.Drawing.Size(32, 71)
        Me.Lamp4.TabIndex = 54
        '
        'CL3
        '
        Me.CL3.BackColor = System.Drawing.Color.White
        Me.CL3.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL3.Location = New System.Drawing.Point(3, 171)
        Me.CL3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL3.Name = "CL3"
        Me.CL3.Size = New System.Drawing.Size(32, 71)
        Me.CL3.TabIndex = 53
        '
        'Zeile4
        '
        Me.Zeile4.BackColor = System.Drawing.Color.White
        Me.Zeile4.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile4.Location = New System.Drawing.Point(38, 242)
        Me.Zeile4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile4.Name = "Zeile4"
        Me.Zeile4.Size = New System.Drawing.Size(935, 71)
        Me.Zeile4.TabIndex = 52
        Me.Zeile4.Text = "Zeile4"
        '
        'Lab7
        '
        Me.Lab7.BackColor = System.Drawing.Color.White
        Me.Lab7.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab7.Location = New System.Drawing.Point(1008, 455)
        Me.Lab7.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lab7.Name = "Lab7"
        Me.Lab7.Size = New System.Drawing.Size(365, 71)
        Me.Lab7.TabIndex = 59
        Me.Lab7.Text = "Label7"
        '
        'Lamp7
        '
        Me.Lamp7.BackColor = System.Drawing.Color.White
        Me.Lamp7.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lamp7.Location = New System.Drawing.Point(976, 455)
        Me.Lamp7.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Lamp7.Name = "Lamp7"
        Me.Lamp7.Size = New System.Drawing.Size(32, 71)
        Me.Lamp7.TabIndex = 58
        '
        'CL7
        '
        Me.CL7.BackColor = System.Drawing.Color.White
        Me.CL7.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CL7.Location = New System.Drawing.Point(3, 455)
        Me.CL7.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.CL7.Name = "CL7"
        Me.CL7.Size = New System.Drawing.Size(32, 71)
        Me.CL7.TabIndex = 57
        '
        'Zeile7
        '
        Me.Zeile7.BackColor = System.Drawing.Color.White
        Me.Zeile7.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile7.Location = New System.Drawing.Point(38, 455)
        Me.Zeile7.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile7.Name = "Zeile7"
        Me.Zeile7.Size = New System.Drawing.Size(935, 71)
        Me.Zeile7.TabIndex = 56
        Me.Zeile7.Text = "Zeile7"
        '
        'Zeit
        '
        Me.Zeit.BackColor = System.Drawing.Color.White
        Me.Zeit.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeit.Location = New System.Drawing.Point(976, 536)
        Me.Zeit.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeit.Name = "Zeit"
        Me.Zeit.Size = New System.Drawing.Size(397, 71)
        Me.Zeit.TabIndex = 63
        Me.Zeit.Text = "16:35"
        Me.Zeit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GZeit
        '
        Me.GZeit.BackColor = System.Drawing.Color.White
        Me.GZeit.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GZeit.Location = New System.Drawing.Point(733, 536)
        Me.GZeit.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.GZeit.Name = "GZeit"
        Me.GZeit.Size = New System.Drawing.Size(240, 71)
        Me.GZeit.TabIndex = 61
        Me.GZeit.Text = "00:00"
        '
        'Zeile8
        '
        Me.Zeile8.BackColor = System.Drawing.Color.White
        Me.Zeile8.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile8.Location = New System.Drawing.Point(38, 536)
        Me.Zeile8.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile8.Name = "Zeile8"
        Me.Zeile8.Size = New System.Drawing.Size(693, 71)
        Me.Zeile8.TabIndex = 60
        Me.Zeile8.Text = "Zeile8"
        '
        'Ncw
        '
        Me.Ncw.BackColor = System.Drawing.Color.White
        Me.Ncw.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ncw.Location = New System.Drawing.Point(733, 765)
        Me.Ncw.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Ncw.Name = "Ncw"
        Me.Ncw.Size = New System.Drawing.Size(240, 71)
        Me.Ncw.TabIndex = 64
        Me.Ncw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Datum
        '
        Me.Datum.BackColor = System.Drawing.Color.White
        Me.Datum.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datum.Location = New System.Drawing.Point(976, 618)
        Me.Datum.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Datum.Name = "Datum"
        Me.Datum.Size = New System.Drawing.Size(397, 71)
        Me.Datum.TabIndex = 65
        Me.Datum.Text = "13.04.10"
        Me.Datum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(43, 799)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 37)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "Config"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Courier New", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(983, 770)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(226, 61)
        Me.Label34.TabIndex = 68
        Me.Label34.Text = "Calls"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Status
        '
        Me.Status.Font = New System.Drawing.Font("Courier New", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Status.Location = New System.Drawing.Point(174, 801)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(418, 35)
        Me.Status.TabIndex = 69
        Me.Status.Text = "Keyboard OFF"
        '
        'But1
        '
        Me.But1.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But1.Location = New System.Drawing.Point(1380, 29)
        Me.But1.Name = "But1"
        Me.But1.Size = New System.Drawing.Size(49, 59)
        Me.But1.TabIndex = 70
        Me.But1.Text = "F1"
        Me.But1.UseVisualStyleBackColor = True
        '
        'But7
        '
        Me.But7.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But7.Location = New System.Drawing.Point(1380, 455)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(49, 59)
        Me.But7.TabIndex = 73
        Me.But7.Text = "F7"
        Me.But7.UseVisualStyleBackColor = True
        '
        'But6
        '
        Me.But6.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But6.Location = New System.Drawing.Point(1380, 384)
        Me.But6.Name = "But6"
        Me.But6.Size = New System.Drawing.Size(49, 59)
        Me.But6.TabIndex = 74
        Me.But6.Text = "F6"
        Me.But6.UseVisualStyleBackColor = True
        '
        'But5
        '
        Me.But5.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But5.Location = New System.Drawing.Point(1380, 313)
        Me.But5.Name = "But5"
        Me.But5.Size = New System.Drawing.Size(49, 59)
        Me.But5.TabIndex = 75
        Me.But5.Text = "F5"
        Me.But5.UseVisualStyleBackColor = True
        '
        'But4
        '
        Me.But4.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But4.Location = New System.Drawing.Point(1380, 242)
        Me.But4.Name = "But4"
        Me.But4.Size = New System.Drawing.Size(49, 59)
        Me.But4.TabIndex = 76
        Me.But4.Text = "F4"
        Me.But4.UseVisualStyleBackColor = True
        '
        'But3
        '
        Me.But3.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But3.Location = New System.Drawing.Point(1380, 171)
        Me.But3.Name = "But3"
        Me.But3.Size = New System.Drawing.Size(49, 59)
        Me.But3.TabIndex = 77
        Me.But3.Text = "F3"
        Me.But3.UseVisualStyleBackColor = True
        '
        'But2
        '
        Me.But2.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But2.Location = New System.Drawing.Point(1380, 100)
        Me.But2.Name = "But2"
        Me.But2.Size = New System.Drawing.Size(49, 59)
        Me.But2.TabIndex = 78
        Me.But2.Text = "F2"
        Me.But2.UseVisualStyleBackColor = True
        '
        'Zeile9
        '
        Me.Zeile9.BackColor = System.Drawing.Color.White
        Me.Zeile9.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile9.Location = New System.Drawing.Point(38, 618)
        Me.Zeile9.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile9.Name = "Zeile9"
        Me.Zeile9.Size = New System.Drawing.Size(935, 71)
        Me.Zeile9.TabIndex = 79
        Me.Zeile9.Text = "Zeile9"
        '
        'Zeile10
        '
        Me.Zeile10.BackColor = System.Drawing.Color.White
        Me.Zeile10.Font = New System.Drawing.Font("Courier New", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeile10.Location = New System.Drawing.Point(38, 689)
        Me.Zeile10.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Zeile10.Name = "Zeile10"
        Me.Zeile10.Size = New System.Drawing.Size(935, 71)
        Me.Zeile10.TabIndex = 80
        Me.Zeile10.Text = "Zeile10"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(1383, 590)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 17)
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Layt
        '
        Me.Layt.Location = New System.Drawing.Point(598, 799)
        Me.Layt.Name = "Layt"
        Me.Layt.Size = New System.Drawing.Size(125, 37)
        Me.Layt.TabIndex = 82
        Me.Layt.TabStop = False
        Me.Layt.Text = "layout"
        Me.Layt.UseVisualStyleBackColor = True
        Me.Layt.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Enabled = False
        Me.Label4.Location = New System.Drawing.Point(955, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(452, 10)
        Me.Label4.TabIndex = 83
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(955, 494)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(452, 10)
        Me.Label2.TabIndex = 85
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(955, 422)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(452, 10)
        Me.Label3.TabIndex = 86
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Enabled = False
        Me.Label5.Location = New System.Drawing.Point(955, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(452, 10)
        Me.Label5.TabIndex = 87
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(955, 281)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(452, 10)
        Me.Label6.TabIndex = 88
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(955, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(452, 10)
        Me.Label7.TabIndex = 89
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Enabled = False
        Me.Label8.Location = New System.Drawing.Point(955, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(452, 10)
        Me.Label8.TabIndex = 90
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'TraceGroup
        '
        Me.TraceGroup.Controls.Add(Me.TraceStop)
        Me.TraceGroup.Controls.Add(Me.DspCNT)
        Me.TraceGroup.Controls.Add(Me.TraceStart)
        Me.TraceGroup.Location = New System.Drawing.Point(977, 710)
        Me.TraceGroup.Name = "TraceGroup"
        Me.TraceGroup.Size = New System.Drawing.Size(396, 130)
        Me.TraceGroup.TabIndex = 91
        Me.TraceGroup.TabStop = False
        Me.TraceGroup.Text = "trace                display"
        Me.TraceGroup.Visible = False
        '
        'TraceStop
        '
        Me.TraceStop.Location = New System.Drawing.Point(150, 44)
        Me.TraceStop.Name = "TraceStop"
        Me.TraceStop.Size = New System.Drawing.Size(104, 44)
        Me.TraceStop.TabIndex = 64
        Me.TraceStop.TabStop = False
        Me.TraceStop.Text = "stop "
        Me.TraceStop.UseVisualStyleBackColor = True
        '
        'DspCNT
        '
        Me.DspCNT.BackColor = System.Drawing.SystemColors.Control
        Me.DspCNT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DspCNT.Enabled = False
        Me.DspCNT.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DspCNT.Location = New System.Drawing.Point(283, 44)
        Me.DspCNT.Name = "DspCNT"
        Me.DspCNT.Size = New System.Drawing.Size(74, 44)
        Me.DspCNT.TabIndex = 65
        Me.DspCNT.Text = "0"
        Me.DspCNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TraceStart
        '
        Me.TraceStart.Location = New System.Drawing.Point(12, 44)
        Me.TraceStart.Name = "TraceStart"
        Me.TraceStart.Size = New System.Drawing.Size(104, 44)
        Me.TraceStart.TabIndex = 63
        Me.TraceStart.TabStop = False
        Me.TraceStart.Text = "start "
        Me.TraceStart.UseVisualStyleBackColor = True
        '
        'BD2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1432, 852)
        Me.Controls.Add(Me.TraceGroup)
        Me.Controls.Add(Me.Layt)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Zeile10)
        Me.Controls.Add(Me.Zeile9)
        Me.Controls.Add(Me.But2)
        Me.Controls.Add(Me.But3)
        Me.Controls.Add(Me.But4)
        Me.Controls.Add(Me.But5)
        Me.Controls.Add(Me.But6)
        Me.Controls.Add(Me.But7)
        Me.Controls.Add(Me.But1)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Datum)
        Me.Controls.Add(Me.Ncw)
        Me.Controls.Add(Me.Zeit)
        Me.Controls.Add(Me.GZeit)
        Me.Controls.Add(Me.Zeile8)
        Me.Controls.Add(Me.Lab7)
        Me.Controls.Add(Me.Lamp7)
        Me.Controls.Add(Me.CL7)
        Me.Controls.Add(Me.Zeile7)
        Me.Controls.Add(Me.Lab4)
        Me.Controls.Add(Me.Lamp4)
        Me.Controls.Add(Me.CL3)
        Me.Controls.Add(Me.Zeile4)
        Me.Controls.Add(Me.Lab2)
        Me.Controls.Add(Me.Lamp3)
        Me.Controls.Add(Me.CL4)
        Me.Controls.Add(Me.Zeile2)
        Me.Controls.Add(Me.Lab3)
        Me.Controls.Add(Me.Lamp2)
        Me.Controls.Add(Me.CL2)
        Me.Controls.Add(Me.Zeile3)
        Me.Controls.Add(Me.Lab1)
        Me.Controls.Add(Me.Lamp1)
        Me.Controls.Add(Me.CL1)
        Me.Controls.Add(Me.Zeile1)
        Me.Controls.Add(Me.Lab5)
        Me.Controls.Add(Me.Lamp5)
        Me.Controls.Add(Me.CL5)
        Me.Controls.Add(Me.Zeile5)
        Me.Controls.Add(Me.Lab6)
        Me.Controls.Add(Me.Lamp6)
        Me.Controls.Add(Me.CL6)
        Me.Controls.Add(Me.Zeile6)
        Me.Controls.Add(Me.Konfig)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Courier New", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1440, 900)
        Me.MinimumSize = New System.Drawing.Size(1438, 854)
        Me.Name = "BD2"
        Me.Text = "innovaphone PhoneDeskTop "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TraceGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Konfig As System.Windows.Forms.Button
    Friend WithEvents Zeile6 As System.Windows.Forms.Label
    Friend WithEvents CL6 As System.Windows.Forms.Label
    Friend WithEvents Lamp6 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lamp5 As System.Windows.Forms.Label
    Friend WithEvents CL5 As System.Windows.Forms.Label
    Friend WithEvents Zeile5 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents Lamp1 As System.Windows.Forms.Label
    Friend WithEvents CL1 As System.Windows.Forms.Label
    Friend WithEvents Zeile1 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lamp2 As System.Windows.Forms.Label
    Friend WithEvents CL2 As System.Windows.Forms.Label
    Friend WithEvents Zeile3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lamp3 As System.Windows.Forms.Label
    Friend WithEvents CL4 As System.Windows.Forms.Label
    Friend WithEvents Zeile2 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lamp4 As System.Windows.Forms.Label
    Friend WithEvents CL3 As System.Windows.Forms.Label
    Friend WithEvents Zeile4 As System.Windows.Forms.Label
    Friend WithEvents Lab7 As System.Windows.Forms.Label
    Friend WithEvents Lamp7 As System.Windows.Forms.Label
    Friend WithEvents CL7 As System.Windows.Forms.Label
    Friend WithEvents Zeile7 As System.Windows.Forms.Label
    Friend WithEvents Zeit As System.Windows.Forms.Label
    Friend WithEvents GZeit As System.Windows.Forms.Label
    Friend WithEvents Zeile8 As System.Windows.Forms.Label
    Friend WithEvents Ncw As System.Windows.Forms.Label
    Friend WithEvents Datum As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Status As System.Windows.Forms.Label
    Friend WithEvents But1 As System.Windows.Forms.Button
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents But6 As System.Windows.Forms.Button
    Friend WithEvents But5 As System.Windows.Forms.Button
    Friend WithEvents But4 As System.Windows.Forms.Button
    Friend WithEvents But3 As System.Windows.Forms.Button
    Friend WithEvents But2 As System.Windows.Forms.Button
    Friend WithEvents Zeile9 As System.Windows.Forms.Label
    Friend WithEvents Zeile10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Layt As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TraceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TraceStop As System.Windows.Forms.Button
    Friend WithEvents DspCNT As System.Windows.Forms.Label
    Friend WithEvents TraceStart As System.Windows.Forms.Button
End Class
