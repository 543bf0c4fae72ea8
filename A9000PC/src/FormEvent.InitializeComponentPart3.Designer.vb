Option Strict Off
Option Explicit On

Partial Public Class FormEvent
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ生成コード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEvent))
        Me.ComboBoxBusyInput4.TabIndex = 6
        Me.ComboBoxSignal4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal4.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal4.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal4.Name = "ComboBoxSignal4"
        Me.ComboBoxSignal4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal4.TabIndex = 5
        Me.ComboBoxTrigger4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger4.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger4.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger4.Name = "ComboBoxTrigger4"
        Me.ComboBoxTrigger4.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger4.TabIndex = 4
        Me.LabelPriority4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority4.ForeColor = System.Drawing.Color.White
        Me.LabelPriority4.Image = CType(resources.GetObject("LabelPriority4.Image"), System.Drawing.Image)
        Me.LabelPriority4.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority4.Name = "LabelPriority4"
        Me.LabelPriority4.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority4.TabIndex = 3
        Me.LabelPriority4.Text = "1"
        Me.LabelPriority4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput4.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput4.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput4.Name = "ComboBoxInput4"
        Me.ComboBoxInput4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput4.TabIndex = 2
        Me.ComboBoxUse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse4.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse4.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse4.Name = "ComboBoxUse4"
        Me.ComboBoxUse4.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse4.TabIndex = 1
        Me.LabelEventNo4.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo4.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo4.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo4.Name = "LabelEventNo4"
        Me.LabelEventNo4.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo4.TabIndex = 0
        Me.LabelEventNo4.Text = "No.04"
        Me.LabelEventNo4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.Controls.Add(Me.ComboBoxEventSelection033)
        Me.Panel12.Controls.Add(Me.ComboBoxEventSelection032)
        Me.Panel12.Controls.Add(Me.ComboBoxEventSelection031)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut038)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut037)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut036)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut035)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut034)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut033)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut032)
        Me.Panel12.Controls.Add(Me.PictureBoxInOut031)
        Me.Panel12.Controls.Add(Me.ComboBoxEventSelection034)
        Me.Panel12.Controls.Add(Me.ComboBoxSyncOut3)
        Me.Panel12.Controls.Add(Me.ComboBoxBusyInput3)
        Me.Panel12.Controls.Add(Me.ComboBoxSignal3)
        Me.Panel12.Controls.Add(Me.ComboBoxTrigger3)
        Me.Panel12.Controls.Add(Me.LabelPriority3)
        Me.Panel12.Controls.Add(Me.ComboBoxInput3)
        Me.Panel12.Controls.Add(Me.ComboBoxUse3)
        Me.Panel12.Controls.Add(Me.LabelEventNo3)
        Me.Panel12.Location = New System.Drawing.Point(16, 160)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(960, 25)
        Me.Panel12.TabIndex = 68
        Me.ComboBoxEventSelection033.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection033.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection033.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection033.Name = "ComboBoxEventSelection033"
        Me.ComboBoxEventSelection033.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection033.TabIndex = 121
        Me.ComboBoxEventSelection033.Visible = False
        Me.ComboBoxEventSelection032.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection032.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection032.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection032.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection032.Name = "ComboBoxEventSelection032"
        Me.ComboBoxEventSelection032.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection032.TabIndex = 120
        Me.ComboBoxEventSelection032.Visible = False
        Me.ComboBoxEventSelection031.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection031.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection031.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection031.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection031.Name = "ComboBoxEventSelection031"
        Me.ComboBoxEventSelection031.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection031.TabIndex = 119
        Me.ComboBoxEventSelection031.Visible = False
        Me.PictureBoxInOut038.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut038.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut038.Name = "PictureBoxInOut038"
        Me.PictureBoxInOut038.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut038.TabIndex = 116
        Me.PictureBoxInOut038.TabStop = False
        Me.PictureBoxInOut037.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut037.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut037.Name = "PictureBoxInOut037"
        Me.PictureBoxInOut037.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut037.TabIndex = 115
        Me.PictureBoxInOut037.TabStop = False
        Me.PictureBoxInOut036.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut036.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut036.Name = "PictureBoxInOut036"
        Me.PictureBoxInOut036.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut036.TabIndex = 114
        Me.PictureBoxInOut036.TabStop = False
        Me.PictureBoxInOut035.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut035.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut035.Name = "PictureBoxInOut035"
        Me.PictureBoxInOut035.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut035.TabIndex = 113
        Me.PictureBoxInOut035.TabStop = False
        Me.PictureBoxInOut034.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut034.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut034.Name = "PictureBoxInOut034"
        Me.PictureBoxInOut034.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut034.TabIndex = 112
        Me.PictureBoxInOut034.TabStop = False
        Me.PictureBoxInOut033.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut033.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut033.Name = "PictureBoxInOut033"
        Me.PictureBoxInOut033.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut033.TabIndex = 111
        Me.PictureBoxInOut033.TabStop = False
        Me.PictureBoxInOut032.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut032.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut032.Name = "PictureBoxInOut032"
        Me.PictureBoxInOut032.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut032.TabIndex = 110
        Me.PictureBoxInOut032.TabStop = False
        Me.PictureBoxInOut031.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut031.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut031.Name = "PictureBoxInOut031"
        Me.PictureBoxInOut031.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut031.TabIndex = 109
        Me.PictureBoxInOut031.TabStop = False
        Me.ComboBoxEventSelection034.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection034.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection034.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection034.Name = "ComboBoxEventSelection034"
        Me.ComboBoxEventSelection034.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection034.TabIndex = 8
        Me.ComboBoxEventSelection034.Visible = False
        Me.ComboBoxSyncOut3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut3.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut3.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut3.Name = "ComboBoxSyncOut3"
        Me.ComboBoxSyncOut3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut3.TabIndex = 7
        Me.ComboBoxBusyInput3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput3.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput3.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput3.Name = "ComboBoxBusyInput3"
        Me.ComboBoxBusyInput3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput3.TabIndex = 6
        Me.ComboBoxSignal3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal3.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal3.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal3.Name = "ComboBoxSignal3"
        Me.ComboBoxSignal3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal3.TabIndex = 5
        Me.ComboBoxTrigger3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger3.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger3.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger3.Name = "ComboBoxTrigger3"
        Me.ComboBoxTrigger3.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger3.TabIndex = 4
        Me.LabelPriority3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority3.ForeColor = System.Drawing.Color.White
        Me.LabelPriority3.Image = CType(resources.GetObject("LabelPriority3.Image"), System.Drawing.Image)
        Me.LabelPriority3.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority3.Name = "LabelPriority3"
        Me.LabelPriority3.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority3.TabIndex = 3
        Me.LabelPriority3.Text = "1"
        Me.LabelPriority3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput3.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput3.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput3.Name = "ComboBoxInput3"
        Me.ComboBoxInput3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput3.TabIndex = 2
        Me.ComboBoxUse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse3.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse3.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse3.Name = "ComboBoxUse3"
        Me.ComboBoxUse3.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse3.TabIndex = 1
        Me.LabelEventNo3.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo3.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo3.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo3.Name = "LabelEventNo3"
        Me.LabelEventNo3.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo3.TabIndex = 0
        Me.LabelEventNo3.Text = "No.03"
        Me.LabelEventNo3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel13.BackgroundImage = CType(resources.GetObject("Panel13.BackgroundImage"), System.Drawing.Image)
        Me.Panel13.Controls.Add(Me.ComboBoxEventSelection063)
        Me.Panel13.Controls.Add(Me.ComboBoxEventSelection062)
        Me.Panel13.Controls.Add(Me.ComboBoxEventSelection061)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut068)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut067)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut066)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut065)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut064)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut063)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut062)
        Me.Panel13.Controls.Add(Me.PictureBoxInOut061)
        Me.Panel13.Controls.Add(Me.ComboBoxEventSelection064)
        Me.Panel13.Controls.Add(Me.ComboBoxSyncOut6)
        Me.Panel13.Controls.Add(Me.ComboBoxBusyInput6)
        Me.Panel13.Controls.Add(Me.ComboBoxSignal6)
        Me.Panel13.Controls.Add(Me.ComboBoxTrigger6)
        Me.Panel13.Controls.Add(Me.LabelPriority6)
        Me.Panel13.Controls.Add(Me.ComboBoxInput6)
        Me.Panel13.Controls.Add(Me.ComboBoxUse6)
        Me.Panel13.Controls.Add(Me.LabelEventNo6)
        Me.Panel13.Location = New System.Drawing.Point(16, 256)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(960, 25)
        Me.Panel13.TabIndex = 71
        Me.ComboBoxEventSelection063.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection063.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection063.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection063.Name = "ComboBoxEventSelection063"
        Me.ComboBoxEventSelection063.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection063.TabIndex = 121
        Me.ComboBoxEventSelection063.Visible = False
        Me.ComboBoxEventSelection062.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection062.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection062.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection062.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection062.Name = "ComboBoxEventSelection062"
        Me.ComboBoxEventSelection062.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection062.TabIndex = 120
        Me.ComboBoxEventSelection062.Visible = False
        Me.ComboBoxEventSelection061.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection061.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection061.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection061.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection061.Name = "ComboBoxEventSelection061"
        Me.ComboBoxEventSelection061.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection061.TabIndex = 119
        Me.ComboBoxEventSelection061.Visible = False
        Me.PictureBoxInOut068.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut068.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut068.Name = "PictureBoxInOut068"
        Me.PictureBoxInOut068.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut068.TabIndex = 116
        Me.PictureBoxInOut068.TabStop = False
        Me.PictureBoxInOut067.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut067.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut067.Name = "PictureBoxInOut067"
        Me.PictureBoxInOut067.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut067.TabIndex = 115
        Me.PictureBoxInOut067.TabStop = False
        Me.PictureBoxInOut066.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut066.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut066.Name = "PictureBoxInOut066"
        Me.PictureBoxInOut066.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut066.TabIndex = 114
        Me.PictureBoxInOut066.TabStop = False
        Me.PictureBoxInOut065.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut065.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut065.Name = "PictureBoxInOut065"
        Me.PictureBoxInOut065.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut065.TabIndex = 113
        Me.PictureBoxInOut065.TabStop = False
        Me.PictureBoxInOut064.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut064.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut064.Name = "PictureBoxInOut064"
        Me.PictureBoxInOut064.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut064.TabIndex = 112
        Me.PictureBoxInOut064.TabStop = False
        Me.PictureBoxInOut063.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut063.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut063.Name = "PictureBoxInOut063"
        Me.PictureBoxInOut063.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut063.TabIndex = 111
        Me.PictureBoxInOut063.TabStop = False
        Me.PictureBoxInOut062.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut062.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut062.Name = "PictureBoxInOut062"
        Me.PictureBoxInOut062.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut062.TabIndex = 110
        Me.PictureBoxInOut062.TabStop = False
        Me.PictureBoxInOut061.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut061.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut061.Name = "PictureBoxInOut061"
        Me.PictureBoxInOut061.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut061.TabIndex = 109
        Me.PictureBoxInOut061.TabStop = False
        Me.ComboBoxEventSelection064.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection064.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection064.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection064.Name = "ComboBoxEventSelection064"
        Me.ComboBoxEventSelection064.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection064.TabIndex = 8
        Me.ComboBoxEventSelection064.Visible = False
        Me.ComboBoxSyncOut6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut6.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut6.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut6.Name = "ComboBoxSyncOut6"
        Me.ComboBoxSyncOut6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut6.TabIndex = 7
        Me.ComboBoxBusyInput6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput6.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput6.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput6.Name = "ComboBoxBusyInput6"
        Me.ComboBoxBusyInput6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput6.TabIndex = 6
        Me.ComboBoxSignal6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal6.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal6.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal6.Name = "ComboBoxSignal6"
        Me.ComboBoxSignal6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal6.TabIndex = 5
        Me.ComboBoxTrigger6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger6.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger6.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger6.Name = "ComboBoxTrigger6"
        Me.ComboBoxTrigger6.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger6.TabIndex = 4
        Me.LabelPriority6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority6.ForeColor = System.Drawing.Color.White
        Me.LabelPriority6.Image = CType(resources.GetObject("LabelPriority6.Image"), System.Drawing.Image)
        Me.LabelPriority6.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority6.Name = "LabelPriority6"
        Me.LabelPriority6.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority6.TabIndex = 3
        Me.LabelPriority6.Text = "1"
        Me.LabelPriority6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxInput6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxInput6.Items.AddRange(New Object() {"IN1", "IN2", "IN3", "IN4", "IN5", "IN6", "IN7", "IN8"})
        Me.ComboBoxInput6.Location = New System.Drawing.Point(144, 1)
        Me.ComboBoxInput6.Name = "ComboBoxInput6"
        Me.ComboBoxInput6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxInput6.TabIndex = 2
        Me.ComboBoxUse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUse6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUse6.Items.AddRange(New Object() {"NONE", "ROUTE", "BGMEND", "BASE"})
        Me.ComboBoxUse6.Location = New System.Drawing.Point(64, 1)
        Me.ComboBoxUse6.Name = "ComboBoxUse6"
        Me.ComboBoxUse6.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxUse6.TabIndex = 1
        Me.LabelEventNo6.BackColor = System.Drawing.Color.Transparent
        Me.LabelEventNo6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEventNo6.ForeColor = System.Drawing.Color.White
        Me.LabelEventNo6.Location = New System.Drawing.Point(14, 0)
        Me.LabelEventNo6.Name = "LabelEventNo6"
        Me.LabelEventNo6.Size = New System.Drawing.Size(48, 25)
        Me.LabelEventNo6.TabIndex = 0
        Me.LabelEventNo6.Text = "No.06"
        Me.LabelEventNo6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Panel14.BackgroundImage = CType(resources.GetObject("Panel14.BackgroundImage"), System.Drawing.Image)
        Me.Panel14.Controls.Add(Me.ComboBoxEventSelection053)
        Me.Panel14.Controls.Add(Me.ComboBoxEventSelection052)
        Me.Panel14.Controls.Add(Me.ComboBoxEventSelection051)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut058)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut057)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut056)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut055)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut054)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut053)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut052)
        Me.Panel14.Controls.Add(Me.PictureBoxInOut051)
        Me.Panel14.Controls.Add(Me.ComboBoxEventSelection054)
        Me.Panel14.Controls.Add(Me.ComboBoxSyncOut5)
        Me.Panel14.Controls.Add(Me.ComboBoxBusyInput5)
        Me.Panel14.Controls.Add(Me.ComboBoxSignal5)
        Me.Panel14.Controls.Add(Me.ComboBoxTrigger5)
        Me.Panel14.Controls.Add(Me.LabelPriority5)
        Me.Panel14.Controls.Add(Me.ComboBoxInput5)
        Me.Panel14.Controls.Add(Me.ComboBoxUse5)
        Me.Panel14.Controls.Add(Me.LabelEventNo5)
        Me.Panel14.Location = New System.Drawing.Point(16, 224)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(960, 25)
        Me.Panel14.TabIndex = 70
        Me.ComboBoxEventSelection053.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection053.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection053.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxEventSelection053.Name = "ComboBoxEventSelection053"
        Me.ComboBoxEventSelection053.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection053.TabIndex = 121
        Me.ComboBoxEventSelection053.Visible = False
        Me.ComboBoxEventSelection052.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection052.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection052.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection052.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxEventSelection052.Name = "ComboBoxEventSelection052"
        Me.ComboBoxEventSelection052.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection052.TabIndex = 120
        Me.ComboBoxEventSelection052.Visible = False
        Me.ComboBoxEventSelection051.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection051.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEventSelection051.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection051.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxEventSelection051.Name = "ComboBoxEventSelection051"
        Me.ComboBoxEventSelection051.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection051.TabIndex = 119
        Me.ComboBoxEventSelection051.Visible = False
        Me.PictureBoxInOut058.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut058.Location = New System.Drawing.Point(610, 6)
        Me.PictureBoxInOut058.Name = "PictureBoxInOut058"
        Me.PictureBoxInOut058.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut058.TabIndex = 116
        Me.PictureBoxInOut058.TabStop = False
        Me.PictureBoxInOut057.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut057.Location = New System.Drawing.Point(578, 6)
        Me.PictureBoxInOut057.Name = "PictureBoxInOut057"
        Me.PictureBoxInOut057.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut057.TabIndex = 115
        Me.PictureBoxInOut057.TabStop = False
        Me.PictureBoxInOut056.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut056.Location = New System.Drawing.Point(546, 6)
        Me.PictureBoxInOut056.Name = "PictureBoxInOut056"
        Me.PictureBoxInOut056.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut056.TabIndex = 114
        Me.PictureBoxInOut056.TabStop = False
        Me.PictureBoxInOut055.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut055.Location = New System.Drawing.Point(514, 6)
        Me.PictureBoxInOut055.Name = "PictureBoxInOut055"
        Me.PictureBoxInOut055.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut055.TabIndex = 113
        Me.PictureBoxInOut055.TabStop = False
        Me.PictureBoxInOut054.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut054.Location = New System.Drawing.Point(482, 6)
        Me.PictureBoxInOut054.Name = "PictureBoxInOut054"
        Me.PictureBoxInOut054.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut054.TabIndex = 112
        Me.PictureBoxInOut054.TabStop = False
        Me.PictureBoxInOut053.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut053.Location = New System.Drawing.Point(450, 6)
        Me.PictureBoxInOut053.Name = "PictureBoxInOut053"
        Me.PictureBoxInOut053.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut053.TabIndex = 111
        Me.PictureBoxInOut053.TabStop = False
        Me.PictureBoxInOut052.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut052.Location = New System.Drawing.Point(418, 6)
        Me.PictureBoxInOut052.Name = "PictureBoxInOut052"
        Me.PictureBoxInOut052.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut052.TabIndex = 110
        Me.PictureBoxInOut052.TabStop = False
        Me.PictureBoxInOut051.BackColor = System.Drawing.Color.White
        Me.PictureBoxInOut051.Location = New System.Drawing.Point(386, 6)
        Me.PictureBoxInOut051.Name = "PictureBoxInOut051"
        Me.PictureBoxInOut051.Size = New System.Drawing.Size(12, 12)
        Me.PictureBoxInOut051.TabIndex = 109
        Me.PictureBoxInOut051.TabStop = False
        Me.ComboBoxEventSelection054.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEventSelection054.Items.AddRange(New Object() {"32", "31", "30", "29", "28", "27", "26", "25", "24", "23", "22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4", "3", "2", "1"})
        Me.ComboBoxEventSelection054.Location = New System.Drawing.Point(880, 1)
        Me.ComboBoxEventSelection054.Name = "ComboBoxEventSelection054"
        Me.ComboBoxEventSelection054.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxEventSelection054.TabIndex = 8
        Me.ComboBoxEventSelection054.Visible = False
        Me.ComboBoxSyncOut5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSyncOut5.Items.AddRange(New Object() {"C-OUT1", "C-OUT2", "C-OUT3", "C-OUT4", "C-OUT5", "C-OUT6", "C-OUT7", "C-OUT8", "C-OUT9", "C-OUT10", "C-OUT11", "C-OUT12"})
        Me.ComboBoxSyncOut5.Location = New System.Drawing.Point(800, 1)
        Me.ComboBoxSyncOut5.Name = "ComboBoxSyncOut5"
        Me.ComboBoxSyncOut5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSyncOut5.TabIndex = 7
        Me.ComboBoxBusyInput5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBusyInput5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBusyInput5.Items.AddRange(New Object() {"OFF", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxBusyInput5.Location = New System.Drawing.Point(720, 1)
        Me.ComboBoxBusyInput5.Name = "ComboBoxBusyInput5"
        Me.ComboBoxBusyInput5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxBusyInput5.TabIndex = 6
        Me.ComboBoxSignal5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSignal5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSignal5.Items.AddRange(New Object() {"LEVEL", "PULSE"})
        Me.ComboBoxSignal5.Location = New System.Drawing.Point(640, 1)
        Me.ComboBoxSignal5.Name = "ComboBoxSignal5"
        Me.ComboBoxSignal5.Size = New System.Drawing.Size(72, 22)
        Me.ComboBoxSignal5.TabIndex = 5
        Me.ComboBoxTrigger5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTrigger5.Items.AddRange(New Object() {"NONE", "VOX", "C-IN1", "C-IN2", "C-IN3", "C-IN4", "C-IN5", "C-IN6", "C-IN7", "C-IN8", "C-IN9", "C-IN10", "C-IN11", "C-IN12"})
        Me.ComboBoxTrigger5.Location = New System.Drawing.Point(288, 1)
        Me.ComboBoxTrigger5.Name = "ComboBoxTrigger5"
        Me.ComboBoxTrigger5.Size = New System.Drawing.Size(80, 22)
        Me.ComboBoxTrigger5.TabIndex = 4
        Me.LabelPriority5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority5.ForeColor = System.Drawing.Color.White
        Me.LabelPriority5.Image = CType(resources.GetObject("LabelPriority5.Image"), System.Drawing.Image)
        Me.LabelPriority5.Location = New System.Drawing.Point(224, 3)
        Me.LabelPriority5.Name = "LabelPriority5"
        Me.LabelPriority5.Size = New System.Drawing.Size(59, 19)
        Me.LabelPriority5.TabIndex = 3
        Me.LabelPriority5.Text = "1"
        Me.LabelPriority5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ComboBoxInput5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub
#End Region
End Class
