Imports System.Runtime.InteropServices
Imports GrapeCity.Win.Input

Partial Public Class AppliForm14

    Inherits System.Windows.Forms.Form

		<System.Diagnostics.DebuggerStepThrough()> _
		Private Sub InitializeComponentPart12()
        '
        'TextBox404
        '
        Me.TextBox404.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox404.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox404.Location = New System.Drawing.Point(124, 844)
        Me.TextBox404.MaxLength = 5
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox404.ReadOnly = True
        Me.TextBox404.Size = New System.Drawing.Size(48, 20)
        Me.TextBox404.TabIndex = 0
        Me.TextBox404.TabStop = False
        Me.TextBox404.Text = ""
        Me.TextBox404.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label467
        '
        Me.Label467.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label467.Location = New System.Drawing.Point(112, 844)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(8, 20)
        Me.Label467.TabIndex = 0
        Me.Label467.Text = "（"
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label472
        '
        Me.Label472.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label472.Location = New System.Drawing.Point(608, 844)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(10, 20)
        Me.Label472.TabIndex = 0
        Me.Label472.Text = "）"
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label471
        '
        Me.Label471.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label471.Location = New System.Drawing.Point(504, 844)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(22, 20)
        Me.Label471.TabIndex = 0
        Me.Label471.Text = "） （"
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label470
        '
        Me.Label470.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label470.Location = New System.Drawing.Point(402, 844)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(22, 20)
        Me.Label470.TabIndex = 0
        Me.Label470.Text = "） （"
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label463
        '
        Me.Label463.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label463.Location = New System.Drawing.Point(300, 824)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(22, 20)
        Me.Label463.TabIndex = 0
        Me.Label463.Text = "） （"
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label462
        '
        Me.Label462.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label462.Location = New System.Drawing.Point(174, 824)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(22, 20)
        Me.Label462.TabIndex = 0
        Me.Label462.Text = "） （"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox400
        '
        Me.TextBox400.BackColor = System.Drawing.Color.White
        Me.TextBox400.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox400.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6301"))
        Me.TextBox400.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox400.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox400.Location = New System.Drawing.Point(124, 824)
        Me.TextBox400.MaxLength = 5
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox400.ReadOnly = True
        Me.TextBox400.Size = New System.Drawing.Size(48, 20)
        Me.TextBox400.TabIndex = 0
        Me.TextBox400.TabStop = False
        Me.TextBox400.Text = ""
        Me.TextBox400.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label461
        '
        Me.Label461.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label461.Location = New System.Drawing.Point(112, 824)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(8, 20)
        Me.Label461.TabIndex = 0
        Me.Label461.Text = "（"
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label466
        '
        Me.Label466.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label466.Location = New System.Drawing.Point(608, 824)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(10, 20)
        Me.Label466.TabIndex = 0
        Me.Label466.Text = "）"
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label465
        '
        Me.Label465.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label465.Location = New System.Drawing.Point(504, 824)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(22, 20)
        Me.Label465.TabIndex = 0
        Me.Label465.Text = "） （"
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label464
        '
        Me.Label464.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label464.Location = New System.Drawing.Point(402, 824)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(22, 20)
        Me.Label464.TabIndex = 0
        Me.Label464.Text = "） （"
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label457
        '
        Me.Label457.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label457.Location = New System.Drawing.Point(300, 804)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(22, 20)
        Me.Label457.TabIndex = 0
        Me.Label457.Text = "） （"
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label456
        '
        Me.Label456.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label456.Location = New System.Drawing.Point(174, 804)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(22, 20)
        Me.Label456.TabIndex = 0
        Me.Label456.Text = "） （"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox396
        '
        Me.TextBox396.BackColor = System.Drawing.Color.White
        Me.TextBox396.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox396.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6201"))
        Me.TextBox396.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox396.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox396.Location = New System.Drawing.Point(124, 804)
        Me.TextBox396.MaxLength = 5
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox396.ReadOnly = True
        Me.TextBox396.Size = New System.Drawing.Size(48, 20)
        Me.TextBox396.TabIndex = 0
        Me.TextBox396.TabStop = False
        Me.TextBox396.Text = ""
        Me.TextBox396.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label455
        '
        Me.Label455.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label455.Location = New System.Drawing.Point(112, 804)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(8, 20)
        Me.Label455.TabIndex = 0
        Me.Label455.Text = "（"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label460
        '
        Me.Label460.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460.Location = New System.Drawing.Point(608, 804)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(10, 20)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "）"
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label459
        '
        Me.Label459.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label459.Location = New System.Drawing.Point(504, 804)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(22, 20)
        Me.Label459.TabIndex = 0
        Me.Label459.Text = "） （"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label458
        '
        Me.Label458.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label458.Location = New System.Drawing.Point(402, 804)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(22, 20)
        Me.Label458.TabIndex = 0
        Me.Label458.Text = "） （"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label451
        '
        Me.Label451.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label451.Location = New System.Drawing.Point(300, 784)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(22, 20)
        Me.Label451.TabIndex = 0
        Me.Label451.Text = "） （"
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label450
        '
        Me.Label450.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label450.Location = New System.Drawing.Point(174, 784)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(22, 20)
        Me.Label450.TabIndex = 0
        Me.Label450.Text = "） （"
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox392
        '
        Me.TextBox392.BackColor = System.Drawing.Color.White
        Me.TextBox392.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox392.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea6101"))
        Me.TextBox392.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox392.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox392.Location = New System.Drawing.Point(124, 784)
        Me.TextBox392.MaxLength = 5
        Me.TextBox392.Name = "TextBox392"
        Me.TextBox392.ReadOnly = True
        Me.TextBox392.Size = New System.Drawing.Size(48, 20)
        Me.TextBox392.TabIndex = 0
        Me.TextBox392.TabStop = False
        Me.TextBox392.Text = ""
        Me.TextBox392.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label449
        '
        Me.Label449.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label449.Location = New System.Drawing.Point(112, 784)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(8, 20)
        Me.Label449.TabIndex = 0
        Me.Label449.Text = "（"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label454
        '
        Me.Label454.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label454.Location = New System.Drawing.Point(608, 784)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(10, 20)
        Me.Label454.TabIndex = 0
        Me.Label454.Text = "）"
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label453
        '
        Me.Label453.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label453.Location = New System.Drawing.Point(504, 784)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(22, 20)
        Me.Label453.TabIndex = 0
        Me.Label453.Text = "） （"
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label452
        '
        Me.Label452.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label452.Location = New System.Drawing.Point(402, 784)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(22, 20)
        Me.Label452.TabIndex = 0
        Me.Label452.Text = "） （"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label447
        '
        Me.Label447.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label447.Location = New System.Drawing.Point(192, 764)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(192, 20)
        Me.Label447.TabIndex = 0
        Me.Label447.Text = "（具体的な用途の名称)(申請部分"
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label446
        '
        Me.Label446.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label446.Location = New System.Drawing.Point(112, 764)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(80, 20)
        Me.Label446.TabIndex = 0
        Me.Label446.Text = "（用途の区分)"
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label448
        '
        Me.Label448.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label448.Location = New System.Drawing.Point(402, 764)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(222, 20)
        Me.Label448.TabIndex = 0
        Me.Label448.Text = "） （申請以外の部分）（合計　　　　　　 ）"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label441
        '
        Me.Label441.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label441.Location = New System.Drawing.Point(300, 724)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(22, 20)
        Me.Label441.TabIndex = 0
        Me.Label441.Text = "） （"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label440
        '
        Me.Label440.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label440.Location = New System.Drawing.Point(174, 724)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(22, 20)
        Me.Label440.TabIndex = 0
        Me.Label440.Text = "） （"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox388
        '
        Me.TextBox388.BackColor = System.Drawing.Color.White
        Me.TextBox388.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox388.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5402"))
        Me.TextBox388.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox388.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox388.Location = New System.Drawing.Point(124, 724)
        Me.TextBox388.MaxLength = 5
        Me.TextBox388.Name = "TextBox388"
        Me.TextBox388.ReadOnly = True
        Me.TextBox388.Size = New System.Drawing.Size(48, 20)
        Me.TextBox388.TabIndex = 0
        Me.TextBox388.TabStop = False
        Me.TextBox388.Text = ""
        Me.TextBox388.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label439
        '
        Me.Label439.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label439.Location = New System.Drawing.Point(112, 724)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(8, 20)
        Me.Label439.TabIndex = 0
        Me.Label439.Text = "（"
        Me.Label439.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label444
        '
        Me.Label444.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label444.Location = New System.Drawing.Point(608, 724)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(10, 20)
        Me.Label444.TabIndex = 0
        Me.Label444.Text = "）"
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label443
        '
        Me.Label443.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label443.Location = New System.Drawing.Point(504, 724)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(22, 20)
        Me.Label443.TabIndex = 0
        Me.Label443.Text = "） （"
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label442
        '
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.Location = New System.Drawing.Point(402, 724)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(22, 20)
        Me.Label442.TabIndex = 0
        Me.Label442.Text = "） （"
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label435
        '
        Me.Label435.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label435.Location = New System.Drawing.Point(300, 704)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(22, 20)
        Me.Label435.TabIndex = 0
        Me.Label435.Text = "） （"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label434
        '
        Me.Label434.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label434.Location = New System.Drawing.Point(174, 704)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(22, 20)
        Me.Label434.TabIndex = 0
        Me.Label434.Text = "） （"
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox384
        '
        Me.TextBox384.BackColor = System.Drawing.Color.White
        Me.TextBox384.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox384.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5302"))
        Me.TextBox384.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox384.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox384.Location = New System.Drawing.Point(124, 704)
        Me.TextBox384.MaxLength = 5
        Me.TextBox384.Name = "TextBox384"
        Me.TextBox384.ReadOnly = True
        Me.TextBox384.Size = New System.Drawing.Size(48, 20)
        Me.TextBox384.TabIndex = 0
        Me.TextBox384.TabStop = False
        Me.TextBox384.Text = ""
        Me.TextBox384.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label433
        '
        Me.Label433.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label433.Location = New System.Drawing.Point(112, 704)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(8, 20)
        Me.Label433.TabIndex = 0
        Me.Label433.Text = "（"
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label438
        '
        Me.Label438.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label438.Location = New System.Drawing.Point(608, 704)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(10, 20)
        Me.Label438.TabIndex = 0
        Me.Label438.Text = "）"
        Me.Label438.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label437
        '
        Me.Label437.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label437.Location = New System.Drawing.Point(504, 704)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(22, 20)
        Me.Label437.TabIndex = 0
        Me.Label437.Text = "） （"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label436
        '
        Me.Label436.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.Location = New System.Drawing.Point(402, 704)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(22, 20)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "） （"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label429
        '
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(300, 684)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(22, 20)
        Me.Label429.TabIndex = 0
        Me.Label429.Text = "） （"
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label428
        '
        Me.Label428.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label428.Location = New System.Drawing.Point(174, 684)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(22, 20)
        Me.Label428.TabIndex = 0
        Me.Label428.Text = "） （"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox380
        '
        Me.TextBox380.BackColor = System.Drawing.Color.White
        Me.TextBox380.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox380.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5202"))
        Me.TextBox380.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox380.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox380.Location = New System.Drawing.Point(124, 684)
        Me.TextBox380.MaxLength = 5
        Me.TextBox380.Name = "TextBox380"
        Me.TextBox380.ReadOnly = True
        Me.TextBox380.Size = New System.Drawing.Size(48, 20)
        Me.TextBox380.TabIndex = 0
        Me.TextBox380.TabStop = False
        Me.TextBox380.Text = ""
        Me.TextBox380.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label427
        '
        Me.Label427.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label427.Location = New System.Drawing.Point(112, 684)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(8, 20)
        Me.Label427.TabIndex = 0
        Me.Label427.Text = "（"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label432
        '
        Me.Label432.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.Location = New System.Drawing.Point(608, 684)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(10, 20)
        Me.Label432.TabIndex = 0
        Me.Label432.Text = "）"
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label431
        '
        Me.Label431.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label431.Location = New System.Drawing.Point(504, 684)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(22, 20)
        Me.Label431.TabIndex = 0
        Me.Label431.Text = "） （"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label430
        '
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(402, 684)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(22, 20)
        Me.Label430.TabIndex = 0
        Me.Label430.Text = "） （"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label423
        '
        Me.Label423.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label423.Location = New System.Drawing.Point(300, 664)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(22, 20)
        Me.Label423.TabIndex = 0
        Me.Label423.Text = "） （"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label422
        '
        Me.Label422.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label422.Location = New System.Drawing.Point(174, 664)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(22, 20)
        Me.Label422.TabIndex = 0
        Me.Label422.Text = "） （"
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox376
        '
        Me.TextBox376.BackColor = System.Drawing.Color.White
        Me.TextBox376.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox376.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea5102"))
        Me.TextBox376.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox376.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox376.Location = New System.Drawing.Point(124, 664)
        Me.TextBox376.MaxLength = 5
        Me.TextBox376.Name = "TextBox376"
        Me.TextBox376.ReadOnly = True
        Me.TextBox376.Size = New System.Drawing.Size(48, 20)
        Me.TextBox376.TabIndex = 0
        Me.TextBox376.TabStop = False
        Me.TextBox376.Text = ""
        Me.TextBox376.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label420
        '
        Me.Label420.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label420.Location = New System.Drawing.Point(32, 664)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(16, 20)
        Me.Label420.TabIndex = 0
        Me.Label420.Text = "（"
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label421
        '
        Me.Label421.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label421.Location = New System.Drawing.Point(88, 664)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(36, 20)
        Me.Label421.TabIndex = 0
        Me.Label421.Text = "階） （"
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label426
        '
        Me.Label426.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label426.Location = New System.Drawing.Point(608, 664)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(10, 20)
        Me.Label426.TabIndex = 0
        Me.Label426.Text = "）"
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label425
        '
        Me.Label425.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label425.Location = New System.Drawing.Point(504, 664)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(22, 20)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "） （"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label424
        '
        Me.Label424.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label424.Location = New System.Drawing.Point(402, 664)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(22, 20)
        Me.Label424.TabIndex = 0
        Me.Label424.Text = "） （"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label416
        '
        Me.Label416.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.Location = New System.Drawing.Point(300, 644)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(22, 20)
        Me.Label416.TabIndex = 0
        Me.Label416.Text = "） （"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label415
        '
        Me.Label415.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label415.Location = New System.Drawing.Point(174, 644)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(22, 20)
        Me.Label415.TabIndex = 0
        Me.Label415.Text = "） （"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox371
        '
        Me.TextBox371.BackColor = System.Drawing.Color.White
        Me.TextBox371.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox371.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4402"))
        Me.TextBox371.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox371.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox371.Location = New System.Drawing.Point(124, 644)
        Me.TextBox371.MaxLength = 5
        Me.TextBox371.Name = "TextBox371"
        Me.TextBox371.ReadOnly = True
        Me.TextBox371.Size = New System.Drawing.Size(48, 20)
        Me.TextBox371.TabIndex = 0
        Me.TextBox371.TabStop = False
        Me.TextBox371.Text = ""
        Me.TextBox371.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label414
        '
        Me.Label414.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label414.Location = New System.Drawing.Point(112, 644)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(8, 20)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "（"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label419
        '
        Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.Location = New System.Drawing.Point(608, 644)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(10, 20)
        Me.Label419.TabIndex = 0
        Me.Label419.Text = "）"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label418
        '
        Me.Label418.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label418.Location = New System.Drawing.Point(504, 644)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(22, 20)
        Me.Label418.TabIndex = 0
        Me.Label418.Text = "） （"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label417
        '
        Me.Label417.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label417.Location = New System.Drawing.Point(402, 644)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(22, 20)
        Me.Label417.TabIndex = 0
        Me.Label417.Text = "） （"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label410
        '
        Me.Label410.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label410.Location = New System.Drawing.Point(300, 624)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(22, 20)
        Me.Label410.TabIndex = 0
        Me.Label410.Text = "） （"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label409
        '
        Me.Label409.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label409.Location = New System.Drawing.Point(174, 624)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(22, 20)
        Me.Label409.TabIndex = 0
        Me.Label409.Text = "） （"
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox367
        '
        Me.TextBox367.BackColor = System.Drawing.Color.White
        Me.TextBox367.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox367.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataView73_1, "FloorArea4302"))
        Me.TextBox367.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox367.ImeMode = System.Windows.Forms.ImeMode.Off
    End Sub

End Class
