Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic
Imports SerialCommA9KLib
Imports System.Net.Sockets

Partial Public Class FormEvent
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
		Me.Panel24.Location = New System.Drawing.Point(16, 352)
		Me.Panel24.Name = "Panel24"
		Me.Panel24.Size = New System.Drawing.Size(960, 25)
		Me.Panel24.TabIndex = 74
		Me.ComboBoxEventSelection093.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection093.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection093.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxEventSelection093.Name = "ComboBoxEventSelection093"
		Me.ComboBoxEventSelection093.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection093.TabIndex = 121
		Me.ComboBoxEventSelection093.Visible = false
		Me.ComboBoxEventSelection092.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection092.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxEventSelection092.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection092.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxEventSelection092.Name = "ComboBoxEventSelection092"
		Me.ComboBoxEventSelection092.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection092.TabIndex = 120
		Me.ComboBoxEventSelection092.Visible = false
		Me.ComboBoxEventSelection091.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection091.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxEventSelection091.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection091.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxEventSelection091.Name = "ComboBoxEventSelection091"
		Me.ComboBoxEventSelection091.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection091.TabIndex = 119
		Me.ComboBoxEventSelection091.Visible = false
		Me.PictureBoxInOut098.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut098.Location = New System.Drawing.Point(610, 6)
		Me.PictureBoxInOut098.Name = "PictureBoxInOut098"
		Me.PictureBoxInOut098.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut098.TabIndex = 116
		Me.PictureBoxInOut098.TabStop = false
		Me.PictureBoxInOut098.Visible = false
		Me.PictureBoxInOut097.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut097.Location = New System.Drawing.Point(578, 6)
		Me.PictureBoxInOut097.Name = "PictureBoxInOut097"
		Me.PictureBoxInOut097.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut097.TabIndex = 115
		Me.PictureBoxInOut097.TabStop = false
		Me.PictureBoxInOut097.Visible = false
		Me.PictureBoxInOut096.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut096.Location = New System.Drawing.Point(546, 6)
		Me.PictureBoxInOut096.Name = "PictureBoxInOut096"
		Me.PictureBoxInOut096.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut096.TabIndex = 114
		Me.PictureBoxInOut096.TabStop = false
		Me.PictureBoxInOut096.Visible = false
		Me.PictureBoxInOut095.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut095.Location = New System.Drawing.Point(514, 6)
		Me.PictureBoxInOut095.Name = "PictureBoxInOut095"
		Me.PictureBoxInOut095.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut095.TabIndex = 113
		Me.PictureBoxInOut095.TabStop = false
		Me.PictureBoxInOut095.Visible = false
		Me.PictureBoxInOut094.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut094.Location = New System.Drawing.Point(482, 6)
		Me.PictureBoxInOut094.Name = "PictureBoxInOut094"
		Me.PictureBoxInOut094.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut094.TabIndex = 112
		Me.PictureBoxInOut094.TabStop = false
		Me.PictureBoxInOut094.Visible = false
		Me.PictureBoxInOut093.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut093.Location = New System.Drawing.Point(450, 6)
		Me.PictureBoxInOut093.Name = "PictureBoxInOut093"
		Me.PictureBoxInOut093.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut093.TabIndex = 111
		Me.PictureBoxInOut093.TabStop = false
		Me.PictureBoxInOut093.Visible = false
		Me.PictureBoxInOut092.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut092.Location = New System.Drawing.Point(418, 6)
		Me.PictureBoxInOut092.Name = "PictureBoxInOut092"
		Me.PictureBoxInOut092.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut092.TabIndex = 110
		Me.PictureBoxInOut092.TabStop = false
		Me.PictureBoxInOut092.Visible = false
		Me.PictureBoxInOut091.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut091.Location = New System.Drawing.Point(386, 6)
		Me.PictureBoxInOut091.Name = "PictureBoxInOut091"
		Me.PictureBoxInOut091.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut091.TabIndex = 109
		Me.PictureBoxInOut091.TabStop = false
		Me.PictureBoxInOut091.Visible = false
		Me.ComboBoxEventSelection094.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection094.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection094.Location = New System.Drawing.Point(880, 1)
		Me.ComboBoxEventSelection094.Name = "ComboBoxEventSelection094"
		Me.ComboBoxEventSelection094.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection094.TabIndex = 8
		Me.ComboBoxEventSelection094.Visible = false
		Me.ComboBoxSyncOut9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSyncOut9.Items.AddRange(New Object(){"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
		Me.ComboBoxSyncOut9.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxSyncOut9.Name = "ComboBoxSyncOut9"
		Me.ComboBoxSyncOut9.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSyncOut9.TabIndex = 7
		Me.ComboBoxSyncOut9.Visible = false
		Me.ComboBoxBusyInput9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxBusyInput9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxBusyInput9.Items.AddRange(New Object(){"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxBusyInput9.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxBusyInput9.Name = "ComboBoxBusyInput9"
		Me.ComboBoxBusyInput9.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxBusyInput9.TabIndex = 6
		Me.ComboBoxBusyInput9.Visible = false
		Me.ComboBoxSignal9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSignal9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxSignal9.Items.AddRange(New Object(){"LEVEL", "PULSE"})
		Me.ComboBoxSignal9.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxSignal9.Name = "ComboBoxSignal9"
		Me.ComboBoxSignal9.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSignal9.TabIndex = 5
		Me.ComboBoxSignal9.Visible = false
		Me.ComboBoxTrigger9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTrigger9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxTrigger9.Items.AddRange(New Object(){"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxTrigger9.Location = New System.Drawing.Point(288, 1)
		Me.ComboBoxTrigger9.Name = "ComboBoxTrigger9"
		Me.ComboBoxTrigger9.Size = New System.Drawing.Size(80, 22)
		Me.ComboBoxTrigger9.TabIndex = 4
		Me.ComboBoxTrigger9.Visible = false
		Me.LabelPriority9.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelPriority9.ForeColor = System.Drawing.Color.White
		Me.LabelPriority9.Image = CType(resources.GetObject("LabelPriority9.Image"),System.Drawing.Image)
		Me.LabelPriority9.Location = New System.Drawing.Point(224, 3)
		Me.LabelPriority9.Name = "LabelPriority9"
		Me.LabelPriority9.Size = New System.Drawing.Size(59, 19)
		Me.LabelPriority9.TabIndex = 3
		Me.LabelPriority9.Text = "1"
		Me.LabelPriority9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LabelPriority9.Visible = false
		Me.ComboBoxInput9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxInput9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxInput9.Items.AddRange(New Object(){"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
		Me.ComboBoxInput9.Location = New System.Drawing.Point(144, 1)
		Me.ComboBoxInput9.Name = "ComboBoxInput9"
		Me.ComboBoxInput9.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxInput9.TabIndex = 2
		Me.ComboBoxInput9.Visible = false
		Me.ComboBoxUse9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxUse9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboBoxUse9.Items.AddRange(New Object(){"NONE", "ROUTE", "BGMEND", "BASE"})
		Me.ComboBoxUse9.Location = New System.Drawing.Point(64, 1)
		Me.ComboBoxUse9.Name = "ComboBoxUse9"
		Me.ComboBoxUse9.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxUse9.TabIndex = 1
		Me.LabelEventNo9.BackColor = System.Drawing.Color.Transparent
		Me.LabelEventNo9.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelEventNo9.ForeColor = System.Drawing.Color.White
		Me.LabelEventNo9.Location = New System.Drawing.Point(14, 0)
		Me.LabelEventNo9.Name = "LabelEventNo9"
		Me.LabelEventNo9.Size = New System.Drawing.Size(48, 25)
		Me.LabelEventNo9.TabIndex = 0
		Me.LabelEventNo9.Text = "No.09"
		Me.LabelEventNo9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Panel25.BackgroundImage = CType(resources.GetObject("Panel25.BackgroundImage"),System.Drawing.Image)
		Me.Panel25.Controls.Add(ComboBoxEventSelection243)
		Me.Panel25.Controls.Add(ComboBoxEventSelection242)
		Me.Panel25.Controls.Add(ComboBoxEventSelection241)
		Me.Panel25.Controls.Add(PictureBoxInOut248)
		Me.Panel25.Controls.Add(PictureBoxInOut247)
		Me.Panel25.Controls.Add(PictureBoxInOut246)
		Me.Panel25.Controls.Add(PictureBoxInOut245)
		Me.Panel25.Controls.Add(PictureBoxInOut244)
		Me.Panel25.Controls.Add(PictureBoxInOut243)
		Me.Panel25.Controls.Add(PictureBoxInOut242)
		Me.Panel25.Controls.Add(PictureBoxInOut241)
		Me.Panel25.Controls.Add(ComboBoxEventSelection244)
		Me.Panel25.Controls.Add(ComboBoxSyncOut24)
		Me.Panel25.Controls.Add(ComboBoxBusyInput24)
		Me.Panel25.Controls.Add(ComboBoxSignal24)
		Me.Panel25.Controls.Add(ComboBoxTrigger24)
		Me.Panel25.Controls.Add(LabelPriority24)
		Me.Panel25.Controls.Add(ComboBoxInput24)
		Me.Panel25.Controls.Add(ComboBoxUse24)
		Me.Panel25.Controls.Add(LabelEventNo24)
		Me.Panel25.Location = New System.Drawing.Point(16, 832)
		Me.Panel25.Name = "Panel25"
		Me.Panel25.Size = New System.Drawing.Size(960, 25)
		Me.Panel25.TabIndex = 89
		Me.ComboBoxEventSelection243.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection243.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection243.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxEventSelection243.Name = "ComboBoxEventSelection243"
		Me.ComboBoxEventSelection243.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection243.TabIndex = 121
		Me.ComboBoxEventSelection243.Visible = false
		Me.ComboBoxEventSelection242.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection242.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection242.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxEventSelection242.Name = "ComboBoxEventSelection242"
		Me.ComboBoxEventSelection242.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection242.TabIndex = 120
		Me.ComboBoxEventSelection242.Visible = false
		Me.ComboBoxEventSelection241.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection241.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection241.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxEventSelection241.Name = "ComboBoxEventSelection241"
		Me.ComboBoxEventSelection241.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection241.TabIndex = 119
		Me.ComboBoxEventSelection241.Visible = false
		Me.PictureBoxInOut248.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut248.Location = New System.Drawing.Point(610, 6)
		Me.PictureBoxInOut248.Name = "PictureBoxInOut248"
		Me.PictureBoxInOut248.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut248.TabIndex = 116
		Me.PictureBoxInOut248.TabStop = false
		Me.PictureBoxInOut248.Visible = false
		Me.PictureBoxInOut247.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut247.Location = New System.Drawing.Point(578, 6)
		Me.PictureBoxInOut247.Name = "PictureBoxInOut247"
		Me.PictureBoxInOut247.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut247.TabIndex = 115
		Me.PictureBoxInOut247.TabStop = false
		Me.PictureBoxInOut247.Visible = false
		Me.PictureBoxInOut246.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut246.Location = New System.Drawing.Point(546, 6)
		Me.PictureBoxInOut246.Name = "PictureBoxInOut246"
		Me.PictureBoxInOut246.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut246.TabIndex = 114
		Me.PictureBoxInOut246.TabStop = false
		Me.PictureBoxInOut246.Visible = false
		Me.PictureBoxInOut245.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut245.Location = New System.Drawing.Point(514, 6)
		Me.PictureBoxInOut245.Name = "PictureBoxInOut245"
		Me.PictureBoxInOut245.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut245.TabIndex = 113
		Me.PictureBoxInOut245.TabStop = false
		Me.PictureBoxInOut245.Visible = false
		Me.PictureBoxInOut244.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut244.Location = New System.Drawing.Point(482, 6)
		Me.PictureBoxInOut244.Name = "PictureBoxInOut244"
		Me.PictureBoxInOut244.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut244.TabIndex = 112
		Me.PictureBoxInOut244.TabStop = false
		Me.PictureBoxInOut244.Visible = false
		Me.PictureBoxInOut243.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut243.Location = New System.Drawing.Point(450, 6)
		Me.PictureBoxInOut243.Name = "PictureBoxInOut243"
		Me.PictureBoxInOut243.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut243.TabIndex = 111
		Me.PictureBoxInOut243.TabStop = false
		Me.PictureBoxInOut243.Visible = false
		Me.PictureBoxInOut242.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut242.Location = New System.Drawing.Point(418, 6)
		Me.PictureBoxInOut242.Name = "PictureBoxInOut242"
		Me.PictureBoxInOut242.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut242.TabIndex = 110
		Me.PictureBoxInOut242.TabStop = false
		Me.PictureBoxInOut242.Visible = false
		Me.PictureBoxInOut241.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut241.Location = New System.Drawing.Point(386, 6)
		Me.PictureBoxInOut241.Name = "PictureBoxInOut241"
		Me.PictureBoxInOut241.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut241.TabIndex = 109
		Me.PictureBoxInOut241.TabStop = false
		Me.PictureBoxInOut241.Visible = false
		Me.ComboBoxEventSelection244.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection244.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection244.Location = New System.Drawing.Point(880, 1)
		Me.ComboBoxEventSelection244.Name = "ComboBoxEventSelection244"
		Me.ComboBoxEventSelection244.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection244.TabIndex = 8
		Me.ComboBoxEventSelection244.Visible = false
		Me.ComboBoxSyncOut24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSyncOut24.Items.AddRange(New Object(){"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
		Me.ComboBoxSyncOut24.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxSyncOut24.Name = "ComboBoxSyncOut24"
		Me.ComboBoxSyncOut24.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSyncOut24.TabIndex = 7
		Me.ComboBoxSyncOut24.Visible = false
		Me.ComboBoxBusyInput24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxBusyInput24.Items.AddRange(New Object(){"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxBusyInput24.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxBusyInput24.Name = "ComboBoxBusyInput24"
		Me.ComboBoxBusyInput24.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxBusyInput24.TabIndex = 6
		Me.ComboBoxBusyInput24.Visible = false
		Me.ComboBoxSignal24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSignal24.Items.AddRange(New Object(){"LEVEL", "PULSE"})
		Me.ComboBoxSignal24.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxSignal24.Name = "ComboBoxSignal24"
		Me.ComboBoxSignal24.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSignal24.TabIndex = 5
		Me.ComboBoxSignal24.Visible = false
		Me.ComboBoxTrigger24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTrigger24.Items.AddRange(New Object(){"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxTrigger24.Location = New System.Drawing.Point(288, 1)
		Me.ComboBoxTrigger24.Name = "ComboBoxTrigger24"
		Me.ComboBoxTrigger24.Size = New System.Drawing.Size(80, 22)
		Me.ComboBoxTrigger24.TabIndex = 4
		Me.ComboBoxTrigger24.Visible = false
		Me.LabelPriority24.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelPriority24.ForeColor = System.Drawing.Color.White
		Me.LabelPriority24.Image = CType(resources.GetObject("LabelPriority24.Image"),System.Drawing.Image)
		Me.LabelPriority24.Location = New System.Drawing.Point(224, 3)
		Me.LabelPriority24.Name = "LabelPriority24"
		Me.LabelPriority24.Size = New System.Drawing.Size(59, 19)
		Me.LabelPriority24.TabIndex = 3
		Me.LabelPriority24.Text = "1"
		Me.LabelPriority24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LabelPriority24.Visible = false
		Me.ComboBoxInput24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxInput24.Items.AddRange(New Object(){"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
		Me.ComboBoxInput24.Location = New System.Drawing.Point(144, 1)
		Me.ComboBoxInput24.Name = "ComboBoxInput24"
		Me.ComboBoxInput24.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxInput24.TabIndex = 2
		Me.ComboBoxInput24.Visible = false
		Me.ComboBoxUse24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxUse24.Items.AddRange(New Object(){"NONE", "ROUTE", "BGMEND", "BASE"})
		Me.ComboBoxUse24.Location = New System.Drawing.Point(64, 1)
		Me.ComboBoxUse24.Name = "ComboBoxUse24"
		Me.ComboBoxUse24.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxUse24.TabIndex = 1
		Me.LabelEventNo24.BackColor = System.Drawing.Color.Transparent
		Me.LabelEventNo24.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelEventNo24.ForeColor = System.Drawing.Color.White
		Me.LabelEventNo24.Location = New System.Drawing.Point(14, 0)
		Me.LabelEventNo24.Name = "LabelEventNo24"
		Me.LabelEventNo24.Size = New System.Drawing.Size(48, 25)
		Me.LabelEventNo24.TabIndex = 0
		Me.LabelEventNo24.Text = "No.24"
		Me.LabelEventNo24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Panel26.BackgroundImage = CType(resources.GetObject("Panel26.BackgroundImage"),System.Drawing.Image)
		Me.Panel26.Controls.Add(ComboBoxEventSelection233)
		Me.Panel26.Controls.Add(ComboBoxEventSelection232)
		Me.Panel26.Controls.Add(ComboBoxEventSelection231)
		Me.Panel26.Controls.Add(PictureBoxInOut238)
		Me.Panel26.Controls.Add(PictureBoxInOut237)
		Me.Panel26.Controls.Add(PictureBoxInOut236)
		Me.Panel26.Controls.Add(PictureBoxInOut235)
		Me.Panel26.Controls.Add(PictureBoxInOut234)
		Me.Panel26.Controls.Add(PictureBoxInOut233)
		Me.Panel26.Controls.Add(PictureBoxInOut232)
		Me.Panel26.Controls.Add(PictureBoxInOut231)
		Me.Panel26.Controls.Add(ComboBoxEventSelection234)
		Me.Panel26.Controls.Add(ComboBoxSyncOut23)
		Me.Panel26.Controls.Add(ComboBoxBusyInput23)
		Me.Panel26.Controls.Add(ComboBoxSignal23)
		Me.Panel26.Controls.Add(ComboBoxTrigger23)
		Me.Panel26.Controls.Add(LabelPriority23)
		Me.Panel26.Controls.Add(ComboBoxInput23)
		Me.Panel26.Controls.Add(ComboBoxUse23)
		Me.Panel26.Controls.Add(LabelEventNo23)
		Me.Panel26.Location = New System.Drawing.Point(16, 800)
		Me.Panel26.Name = "Panel26"
		Me.Panel26.Size = New System.Drawing.Size(960, 25)
		Me.Panel26.TabIndex = 88
		Me.ComboBoxEventSelection233.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection233.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection233.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxEventSelection233.Name = "ComboBoxEventSelection233"
		Me.ComboBoxEventSelection233.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection233.TabIndex = 121
		Me.ComboBoxEventSelection233.Visible = false
		Me.ComboBoxEventSelection232.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection232.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection232.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxEventSelection232.Name = "ComboBoxEventSelection232"
		Me.ComboBoxEventSelection232.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection232.TabIndex = 120
		Me.ComboBoxEventSelection232.Visible = false
		Me.ComboBoxEventSelection231.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection231.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection231.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxEventSelection231.Name = "ComboBoxEventSelection231"
		Me.ComboBoxEventSelection231.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection231.TabIndex = 119
		Me.ComboBoxEventSelection231.Visible = false
		Me.PictureBoxInOut238.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut238.Location = New System.Drawing.Point(610, 6)
		Me.PictureBoxInOut238.Name = "PictureBoxInOut238"
		Me.PictureBoxInOut238.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut238.TabIndex = 116
		Me.PictureBoxInOut238.TabStop = false
		Me.PictureBoxInOut238.Visible = false
		Me.PictureBoxInOut237.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut237.Location = New System.Drawing.Point(578, 6)
		Me.PictureBoxInOut237.Name = "PictureBoxInOut237"
		Me.PictureBoxInOut237.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut237.TabIndex = 115
		Me.PictureBoxInOut237.TabStop = false
		Me.PictureBoxInOut237.Visible = false
		Me.PictureBoxInOut236.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut236.Location = New System.Drawing.Point(546, 6)
		Me.PictureBoxInOut236.Name = "PictureBoxInOut236"
		Me.PictureBoxInOut236.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut236.TabIndex = 114
		Me.PictureBoxInOut236.TabStop = false
		Me.PictureBoxInOut236.Visible = false
		Me.PictureBoxInOut235.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut235.Location = New System.Drawing.Point(514, 6)
		Me.PictureBoxInOut235.Name = "PictureBoxInOut235"
		Me.PictureBoxInOut235.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut235.TabIndex = 113
		Me.PictureBoxInOut235.TabStop = false
		Me.PictureBoxInOut235.Visible = false
		Me.PictureBoxInOut234.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut234.Location = New System.Drawing.Point(482, 6)
		Me.PictureBoxInOut234.Name = "PictureBoxInOut234"
		Me.PictureBoxInOut234.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut234.TabIndex = 112
		Me.PictureBoxInOut234.TabStop = false
		Me.PictureBoxInOut234.Visible = false
		Me.PictureBoxInOut233.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut233.Location = New System.Drawing.Point(450, 6)
		Me.PictureBoxInOut233.Name = "PictureBoxInOut233"
		Me.PictureBoxInOut233.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut233.TabIndex = 111
		Me.PictureBoxInOut233.TabStop = false
		Me.PictureBoxInOut233.Visible = false
		Me.PictureBoxInOut232.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut232.Location = New System.Drawing.Point(418, 6)
		Me.PictureBoxInOut232.Name = "PictureBoxInOut232"
		Me.PictureBoxInOut232.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut232.TabIndex = 110
		Me.PictureBoxInOut232.TabStop = false
		Me.PictureBoxInOut232.Visible = false
		Me.PictureBoxInOut231.BackColor = System.Drawing.Color.White
		Me.PictureBoxInOut231.Location = New System.Drawing.Point(386, 6)
		Me.PictureBoxInOut231.Name = "PictureBoxInOut231"
		Me.PictureBoxInOut231.Size = New System.Drawing.Size(12, 12)
		Me.PictureBoxInOut231.TabIndex = 109
		Me.PictureBoxInOut231.TabStop = false
		Me.PictureBoxInOut231.Visible = false
		Me.ComboBoxEventSelection234.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection234.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection234.Location = New System.Drawing.Point(880, 1)
		Me.ComboBoxEventSelection234.Name = "ComboBoxEventSelection234"
		Me.ComboBoxEventSelection234.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection234.TabIndex = 8
		Me.ComboBoxEventSelection234.Visible = false
		Me.ComboBoxSyncOut23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSyncOut23.Items.AddRange(New Object(){"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
		Me.ComboBoxSyncOut23.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxSyncOut23.Name = "ComboBoxSyncOut23"
		Me.ComboBoxSyncOut23.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSyncOut23.TabIndex = 7
		Me.ComboBoxSyncOut23.Visible = false
		Me.ComboBoxBusyInput23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxBusyInput23.Items.AddRange(New Object(){"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxBusyInput23.Location = New System.Drawing.Point(720, 1)
		Me.ComboBoxBusyInput23.Name = "ComboBoxBusyInput23"
		Me.ComboBoxBusyInput23.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxBusyInput23.TabIndex = 6
		Me.ComboBoxBusyInput23.Visible = false
		Me.ComboBoxSignal23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxSignal23.Items.AddRange(New Object(){"LEVEL", "PULSE"})
		Me.ComboBoxSignal23.Location = New System.Drawing.Point(640, 1)
		Me.ComboBoxSignal23.Name = "ComboBoxSignal23"
		Me.ComboBoxSignal23.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxSignal23.TabIndex = 5
		Me.ComboBoxSignal23.Visible = false
		Me.ComboBoxTrigger23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxTrigger23.Items.AddRange(New Object(){"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
		Me.ComboBoxTrigger23.Location = New System.Drawing.Point(288, 1)
		Me.ComboBoxTrigger23.Name = "ComboBoxTrigger23"
		Me.ComboBoxTrigger23.Size = New System.Drawing.Size(80, 22)
		Me.ComboBoxTrigger23.TabIndex = 4
		Me.ComboBoxTrigger23.Visible = false
		Me.LabelPriority23.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelPriority23.ForeColor = System.Drawing.Color.White
		Me.LabelPriority23.Image = CType(resources.GetObject("LabelPriority23.Image"),System.Drawing.Image)
		Me.LabelPriority23.Location = New System.Drawing.Point(224, 3)
		Me.LabelPriority23.Name = "LabelPriority23"
		Me.LabelPriority23.Size = New System.Drawing.Size(59, 19)
		Me.LabelPriority23.TabIndex = 3
		Me.LabelPriority23.Text = "1"
		Me.LabelPriority23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LabelPriority23.Visible = false
		Me.ComboBoxInput23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxInput23.Items.AddRange(New Object(){"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
		Me.ComboBoxInput23.Location = New System.Drawing.Point(144, 1)
		Me.ComboBoxInput23.Name = "ComboBoxInput23"
		Me.ComboBoxInput23.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxInput23.TabIndex = 2
		Me.ComboBoxInput23.Visible = false
		Me.ComboBoxUse23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxUse23.Items.AddRange(New Object(){"NONE", "ROUTE", "BGMEND", "BASE"})
		Me.ComboBoxUse23.Location = New System.Drawing.Point(64, 1)
		Me.ComboBoxUse23.Name = "ComboBoxUse23"
		Me.ComboBoxUse23.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxUse23.TabIndex = 1
		Me.LabelEventNo23.BackColor = System.Drawing.Color.Transparent
		Me.LabelEventNo23.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelEventNo23.ForeColor = System.Drawing.Color.White
		Me.LabelEventNo23.Location = New System.Drawing.Point(14, 0)
		Me.LabelEventNo23.Name = "LabelEventNo23"
		Me.LabelEventNo23.Size = New System.Drawing.Size(48, 25)
		Me.LabelEventNo23.TabIndex = 0
		Me.LabelEventNo23.Text = "No.23"
		Me.LabelEventNo23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Panel27.BackgroundImage = CType(resources.GetObject("Panel27.BackgroundImage"),System.Drawing.Image)
		Me.Panel27.Controls.Add(ComboBoxEventSelection223)
		Me.Panel27.Controls.Add(ComboBoxEventSelection222)
		Me.Panel27.Controls.Add(ComboBoxEventSelection221)
		Me.Panel27.Controls.Add(PictureBoxInOut228)
		Me.Panel27.Controls.Add(PictureBoxInOut227)
		Me.Panel27.Controls.Add(PictureBoxInOut226)
		Me.Panel27.Controls.Add(PictureBoxInOut225)
		Me.Panel27.Controls.Add(PictureBoxInOut224)
		Me.Panel27.Controls.Add(PictureBoxInOut223)
		Me.Panel27.Controls.Add(PictureBoxInOut222)
		Me.Panel27.Controls.Add(PictureBoxInOut221)
		Me.Panel27.Controls.Add(ComboBoxEventSelection224)
		Me.Panel27.Controls.Add(ComboBoxSyncOut22)
		Me.Panel27.Controls.Add(ComboBoxBusyInput22)
		Me.Panel27.Controls.Add(ComboBoxSignal22)
		Me.Panel27.Controls.Add(ComboBoxTrigger22)
		Me.Panel27.Controls.Add(LabelPriority22)
		Me.Panel27.Controls.Add(ComboBoxInput22)
		Me.Panel27.Controls.Add(ComboBoxUse22)
		Me.Panel27.Controls.Add(LabelEventNo22)
		Me.Panel27.Location = New System.Drawing.Point(16, 768)
		Me.Panel27.Name = "Panel27"
		Me.Panel27.Size = New System.Drawing.Size(960, 25)
		Me.Panel27.TabIndex = 87
		Me.ComboBoxEventSelection223.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboBoxEventSelection223.Items.AddRange(New Object(){"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
		Me.ComboBoxEventSelection223.Location = New System.Drawing.Point(800, 1)
		Me.ComboBoxEventSelection223.Name = "ComboBoxEventSelection223"
		Me.ComboBoxEventSelection223.Size = New System.Drawing.Size(72, 22)
		Me.ComboBoxEventSelection223.TabIndex = 121
		Me.ComboBoxEventSelection223.Visible = false
		Me.ComboBoxEventSelection222.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
	End Sub
#End Region 
End Class
