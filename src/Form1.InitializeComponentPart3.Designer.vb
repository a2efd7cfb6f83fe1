Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        ' 
        ' PictureBox65
        ' 
        PictureBox65.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox65, "PictureBox65")
        PictureBox65.Name = "PictureBox65"
        PictureBox65.TabStop = False
        ' 
        ' PictureBox66
        ' 
        PictureBox66.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox66, "PictureBox66")
        PictureBox66.Name = "PictureBox66"
        PictureBox66.TabStop = False
        ' 
        ' PictureBox67
        ' 
        PictureBox67.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox67, "PictureBox67")
        PictureBox67.Name = "PictureBox67"
        PictureBox67.TabStop = False
        ' 
        ' PictureBox68
        ' 
        PictureBox68.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox68, "PictureBox68")
        PictureBox68.Name = "PictureBox68"
        PictureBox68.TabStop = False
        ' 
        ' PictureBox69
        ' 
        PictureBox69.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox69, "PictureBox69")
        PictureBox69.Name = "PictureBox69"
        PictureBox69.TabStop = False
        ' 
        ' PictureBox70
        ' 
        PictureBox70.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox70, "PictureBox70")
        PictureBox70.Name = "PictureBox70"
        PictureBox70.TabStop = False
        ' 
        ' PictureBox71
        ' 
        PictureBox71.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox71, "PictureBox71")
        PictureBox71.Name = "PictureBox71"
        PictureBox71.TabStop = False
        ' 
        ' PictureBox72
        ' 
        PictureBox72.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox72, "PictureBox72")
        PictureBox72.Name = "PictureBox72"
        PictureBox72.TabStop = False
        ' 
        ' PictureBox73
        ' 
        PictureBox73.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox73, "PictureBox73")
        PictureBox73.Name = "PictureBox73"
        PictureBox73.TabStop = False
        ' 
        ' PictureBox74
        ' 
        PictureBox74.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox74, "PictureBox74")
        PictureBox74.Name = "PictureBox74"
        PictureBox74.TabStop = False
        ' 
        ' PictureBox75
        ' 
        PictureBox75.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox75, "PictureBox75")
        PictureBox75.Name = "PictureBox75"
        PictureBox75.TabStop = False
        ' 
        ' PictureBox76
        ' 
        PictureBox76.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox76, "PictureBox76")
        PictureBox76.Name = "PictureBox76"
        PictureBox76.TabStop = False
        ' 
        ' PictureBox77
        ' 
        PictureBox77.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox77, "PictureBox77")
        PictureBox77.Name = "PictureBox77"
        PictureBox77.TabStop = False
        ' 
        ' PictureBox78
        ' 
        PictureBox78.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox78, "PictureBox78")
        PictureBox78.Name = "PictureBox78"
        PictureBox78.TabStop = False
        ' 
        ' PictureBox79
        ' 
        PictureBox79.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox79, "PictureBox79")
        PictureBox79.Name = "PictureBox79"
        PictureBox79.TabStop = False
        ' 
        ' PictureBox80
        ' 
        PictureBox80.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox80, "PictureBox80")
        PictureBox80.Name = "PictureBox80"
        PictureBox80.TabStop = False
        ' 
        ' PictureBox81
        ' 
        PictureBox81.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox81, "PictureBox81")
        PictureBox81.Name = "PictureBox81"
        PictureBox81.TabStop = False
        ' 
        ' PictureBox82
        ' 
        PictureBox82.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox82, "PictureBox82")
        PictureBox82.Name = "PictureBox82"
        PictureBox82.TabStop = False
        ' 
        ' PictureBox83
        ' 
        PictureBox83.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox83, "PictureBox83")
        PictureBox83.Name = "PictureBox83"
        PictureBox83.TabStop = False
        ' 
        ' PictureBox84
        ' 
        PictureBox84.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox84, "PictureBox84")
        PictureBox84.Name = "PictureBox84"
        PictureBox84.TabStop = False
        ' 
        ' PictureBox85
        ' 
        PictureBox85.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox85, "PictureBox85")
        PictureBox85.Name = "PictureBox85"
        PictureBox85.TabStop = False
        ' 
        ' PictureBox86
        ' 
        PictureBox86.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox86, "PictureBox86")
        PictureBox86.Name = "PictureBox86"
        PictureBox86.TabStop = False
        ' 
        ' PictureBox547
        ' 
        PictureBox547.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox547, "PictureBox547")
        PictureBox547.Name = "PictureBox547"
        PictureBox547.TabStop = False
        ' 
        ' PictureBox548
        ' 
        PictureBox548.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox548, "PictureBox548")
        PictureBox548.Name = "PictureBox548"
        PictureBox548.TabStop = False
        ' 
        ' PictureBox90
        ' 
        PictureBox90.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox90, "PictureBox90")
        PictureBox90.Name = "PictureBox90"
        PictureBox90.TabStop = False
        ' 
        ' PictureBox89
        ' 
        PictureBox89.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox89, "PictureBox89")
        PictureBox89.Name = "PictureBox89"
        PictureBox89.TabStop = False
        ' 
        ' PictureBox87
        ' 
        PictureBox87.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox87, "PictureBox87")
        PictureBox87.Name = "PictureBox87"
        PictureBox87.TabStop = False
        ' 
        ' PictureBox88
        ' 
        PictureBox88.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox88, "PictureBox88")
        PictureBox88.Name = "PictureBox88"
        PictureBox88.TabStop = False
        ' 
        ' PictureBox92
        ' 
        PictureBox92.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox92, "PictureBox92")
        PictureBox92.Name = "PictureBox92"
        PictureBox92.TabStop = False
        ' 
        ' PictureBox91
        ' 
        PictureBox91.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox91, "PictureBox91")
        PictureBox91.Name = "PictureBox91"
        PictureBox91.TabStop = False
        ' 
        ' PictureBox93
        ' 
        PictureBox93.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox93, "PictureBox93")
        PictureBox93.Name = "PictureBox93"
        PictureBox93.TabStop = False
        ' 
        ' PictureBox94
        ' 
        PictureBox94.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox94, "PictureBox94")
        PictureBox94.Name = "PictureBox94"
        PictureBox94.TabStop = False
        ' 
        ' PictureBox95
        ' 
        PictureBox95.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox95, "PictureBox95")
        PictureBox95.Name = "PictureBox95"
        PictureBox95.TabStop = False
        ' 
        ' PictureBox96
        ' 
        PictureBox96.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox96, "PictureBox96")
        PictureBox96.Name = "PictureBox96"
        PictureBox96.TabStop = False
        ' 
        ' PictureBox97
        ' 
        PictureBox97.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox97, "PictureBox97")
        PictureBox97.Name = "PictureBox97"
        PictureBox97.TabStop = False
        ' 
        ' PictureBox104
        ' 
        PictureBox104.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox104, "PictureBox104")
        PictureBox104.Name = "PictureBox104"
        PictureBox104.TabStop = False
        ' 
        ' PictureBox105
        ' 
        PictureBox105.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox105, "PictureBox105")
        PictureBox105.Name = "PictureBox105"
        PictureBox105.TabStop = False
        ' 
        ' PictureBox162
        ' 
        PictureBox162.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox162, "PictureBox162")
        PictureBox162.Name = "PictureBox162"
        PictureBox162.TabStop = False
        ' 
        ' PictureBox98
        ' 
        PictureBox98.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox98, "PictureBox98")
        PictureBox98.Name = "PictureBox98"
        PictureBox98.TabStop = False
        ' 
        ' PictureBox549
        ' 
        PictureBox549.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox549, "PictureBox549")
        PictureBox549.Name = "PictureBox549"
        PictureBox549.TabStop = False
        ' 
        ' PictureBox551
        ' 
        PictureBox551.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox551, "PictureBox551")
        PictureBox551.Name = "PictureBox551"
        PictureBox551.TabStop = False
        ' 
        ' PictureBox102
        ' 
        PictureBox102.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox102, "PictureBox102")
        PictureBox102.Name = "PictureBox102"
        PictureBox102.TabStop = False
        ' 
        ' PictureBox550
        ' 
        PictureBox550.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox550, "PictureBox550")
        PictureBox550.Name = "PictureBox550"
        PictureBox550.TabStop = False
        ' 
        ' PictureBox99
        ' 
        PictureBox99.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox99, "PictureBox99")
        PictureBox99.Name = "PictureBox99"
        PictureBox99.TabStop = False
        ' 
        ' PictureBox552
        ' 
        PictureBox552.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox552, "PictureBox552")
        PictureBox552.Name = "PictureBox552"
        PictureBox552.TabStop = False
        ' 
        ' PictureBox100
        ' 
        PictureBox100.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox100, "PictureBox100")
        PictureBox100.Name = "PictureBox100"
        PictureBox100.TabStop = False
        ' 
        ' PictureBox103
        ' 
        PictureBox103.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox103, "PictureBox103")
        PictureBox103.Name = "PictureBox103"
        PictureBox103.TabStop = False
        ' 
        ' PictureBox101
        ' 
        PictureBox101.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox101, "PictureBox101")
        PictureBox101.Name = "PictureBox101"
        PictureBox101.TabStop = False
        ' 
        ' PictureBox107
        ' 
        PictureBox107.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox107, "PictureBox107")
        PictureBox107.Name = "PictureBox107"
        PictureBox107.TabStop = False
        ' 
        ' PictureBox106
        ' 
        PictureBox106.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox106, "PictureBox106")
        PictureBox106.Name = "PictureBox106"
        PictureBox106.TabStop = False
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Controls.Add(TabPage6)
        resources.ApplyResources(TabControl1, "TabControl1")
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        ' 
        ' TabPage1
        ' 
        TabPage1.Controls.Add(FlowLayoutPanel1)
        resources.ApplyResources(TabPage1, "TabPage1")
        TabPage1.Name = "TabPage1"
        TabPage1.UseVisualStyleBackColor = True
        ' 
        ' TabPage2
        ' 
        TabPage2.Controls.Add(FlowLayoutPanel2)
        resources.ApplyResources(TabPage2, "TabPage2")
        TabPage2.Name = "TabPage2"
        TabPage2.UseVisualStyleBackColor = True
        ' 
        ' FlowLayoutPanel2
        ' 
        resources.ApplyResources(FlowLayoutPanel2, "FlowLayoutPanel2")
        FlowLayoutPanel2.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel2.BorderStyle = BorderStyle.Fixed3D
        FlowLayoutPanel2.Controls.Add(PictureBox108)
        FlowLayoutPanel2.Controls.Add(PictureBox109)
        FlowLayoutPanel2.Controls.Add(PictureBox110)
        FlowLayoutPanel2.Controls.Add(PictureBox111)
        FlowLayoutPanel2.Controls.Add(PictureBox112)
        FlowLayoutPanel2.Controls.Add(PictureBox113)
        FlowLayoutPanel2.Controls.Add(PictureBox114)
        FlowLayoutPanel2.Controls.Add(PictureBox115)
        FlowLayoutPanel2.Controls.Add(PictureBox116)
        FlowLayoutPanel2.Controls.Add(PictureBox117)
        FlowLayoutPanel2.Controls.Add(PictureBox118)
        FlowLayoutPanel2.Controls.Add(PictureBox119)
        FlowLayoutPanel2.Controls.Add(PictureBox120)
        FlowLayoutPanel2.Controls.Add(PictureBox121)
        FlowLayoutPanel2.Controls.Add(PictureBox122)
        FlowLayoutPanel2.Controls.Add(PictureBox123)
        FlowLayoutPanel2.Controls.Add(PictureBox124)
        FlowLayoutPanel2.Controls.Add(PictureBox125)
        FlowLayoutPanel2.Controls.Add(PictureBox126)
        FlowLayoutPanel2.Controls.Add(PictureBox127)
        FlowLayoutPanel2.Controls.Add(PictureBox128)
        FlowLayoutPanel2.Controls.Add(PictureBox129)
        FlowLayoutPanel2.Controls.Add(PictureBox130)
        FlowLayoutPanel2.Controls.Add(PictureBox131)
        FlowLayoutPanel2.Controls.Add(PictureBox132)
        FlowLayoutPanel2.Controls.Add(PictureBox133)
        FlowLayoutPanel2.Controls.Add(PictureBox134)
        FlowLayoutPanel2.Controls.Add(PictureBox135)
        FlowLayoutPanel2.Controls.Add(PictureBox136)
        FlowLayoutPanel2.Controls.Add(PictureBox137)
        FlowLayoutPanel2.Controls.Add(PictureBox138)
        FlowLayoutPanel2.Controls.Add(PictureBox139)
        FlowLayoutPanel2.Controls.Add(PictureBox140)
        FlowLayoutPanel2.Controls.Add(PictureBox278)
        FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        ' 
        ' PictureBox108
        ' 
        PictureBox108.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox108, "PictureBox108")
        PictureBox108.Name = "PictureBox108"
        PictureBox108.TabStop = False
        ' 
        ' PictureBox109
        ' 
        PictureBox109.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox109, "PictureBox109")
        PictureBox109.Name = "PictureBox109"
        PictureBox109.TabStop = False
        ' 
        ' PictureBox110
        ' 
        PictureBox110.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox110, "PictureBox110")
        PictureBox110.Name = "PictureBox110"
        PictureBox110.TabStop = False
        ' 
        ' PictureBox111
        ' 
        PictureBox111.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox111, "PictureBox111")
        PictureBox111.Name = "PictureBox111"
        PictureBox111.TabStop = False
        ' 
        ' PictureBox112
        ' 
        PictureBox112.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox112, "PictureBox112")
        PictureBox112.Name = "PictureBox112"
        PictureBox112.TabStop = False
        ' 
        ' PictureBox113
        ' 
        PictureBox113.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox113, "PictureBox113")
        PictureBox113.Name = "PictureBox113"
        PictureBox113.TabStop = False
        ' 
        ' PictureBox114
        ' 
        PictureBox114.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox114, "PictureBox114")
        PictureBox114.Name = "PictureBox114"
        PictureBox114.TabStop = False
        ' 
        ' PictureBox115
        ' 
        PictureBox115.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox115, "PictureBox115")
        PictureBox115.Name = "PictureBox115"
        PictureBox115.TabStop = False
        ' 
        ' PictureBox116
        ' 
        PictureBox116.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox116, "PictureBox116")
        PictureBox116.Name = "PictureBox116"
        PictureBox116.TabStop = False
        ' 
        ' PictureBox117
        ' 
        PictureBox117.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox117, "PictureBox117")
        PictureBox117.Name = "PictureBox117"
        PictureBox117.TabStop = False
        ' 
        ' PictureBox118
        ' 
        PictureBox118.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox118, "PictureBox118")
        PictureBox118.Name = "PictureBox118"
        PictureBox118.TabStop = False
        ' 
        ' PictureBox119
        ' 
        PictureBox119.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox119, "PictureBox119")
        PictureBox119.Name = "PictureBox119"
        PictureBox119.TabStop = False
        ' 
        ' PictureBox120
        ' 
        PictureBox120.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox120, "PictureBox120")
        PictureBox120.Name = "PictureBox120"
        PictureBox120.TabStop = False
        ' 
        ' PictureBox121
        ' 
        PictureBox121.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox121, "PictureBox121")
        PictureBox121.Name = "PictureBox121"
        PictureBox121.TabStop = False
        ' 
        ' PictureBox122
        ' 
        PictureBox122.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox122, "PictureBox122")
        PictureBox122.Name = "PictureBox122"
        PictureBox122.TabStop = False
        ' 
        ' PictureBox123
        ' 
        PictureBox123.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox123, "PictureBox123")
        PictureBox123.Name = "PictureBox123"
        PictureBox123.TabStop = False
        ' 
        ' PictureBox124
        ' 
        PictureBox124.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox124, "PictureBox124")
        PictureBox124.Name = "PictureBox124"
        PictureBox124.TabStop = False
        ' 
        ' PictureBox125
        ' 
        PictureBox125.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox125, "PictureBox125")
        PictureBox125.Name = "PictureBox125"
        PictureBox125.TabStop = False
        ' 
        ' PictureBox126
        ' 
        PictureBox126.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox126, "PictureBox126")
        PictureBox126.Name = "PictureBox126"
        PictureBox126.TabStop = False
        ' 
        ' PictureBox127
        ' 
        PictureBox127.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox127, "PictureBox127")
        PictureBox127.Name = "PictureBox127"
        PictureBox127.TabStop = False
        ' 
        ' PictureBox128
        ' 
        PictureBox128.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox128, "PictureBox128")
        PictureBox128.Name = "PictureBox128"
        PictureBox128.TabStop = False
        ' 
        ' PictureBox129
        ' 
        PictureBox129.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox129, "PictureBox129")
        PictureBox129.Name = "PictureBox129"
        PictureBox129.TabStop = False
        ' 
        ' PictureBox130
        ' 
        PictureBox130.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox130, "PictureBox130")
        PictureBox130.Name = "PictureBox130"
        PictureBox130.TabStop = False
        ' 
        ' PictureBox131
        ' 
        PictureBox131.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox131, "PictureBox131")
        PictureBox131.Name = "PictureBox131"
        PictureBox131.TabStop = False
        ' 
        ' PictureBox132
        ' 
        PictureBox132.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox132, "PictureBox132")
        PictureBox132.Name = "PictureBox132"
        PictureBox132.TabStop = False
        ' 
        ' PictureBox133
        ' 
        PictureBox133.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox133, "PictureBox133")
        PictureBox133.Name = "PictureBox133"
        PictureBox133.TabStop = False
        ' 
        ' PictureBox134
        ' 
        PictureBox134.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox134, "PictureBox134")
        PictureBox134.Name = "PictureBox134"
        PictureBox134.TabStop = False
        ' 
        ' PictureBox135
        ' 
        PictureBox135.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox135, "PictureBox135")
        PictureBox135.Name = "PictureBox135"
        PictureBox135.TabStop = False
        ' 
        ' PictureBox136
        ' 
        PictureBox136.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox136, "PictureBox136")
        PictureBox136.Name = "PictureBox136"
        PictureBox136.TabStop = False
        ' 
        ' PictureBox137
        ' 
        PictureBox137.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox137, "PictureBox137")
        PictureBox137.Name = "PictureBox137"
        PictureBox137.TabStop = False
        ' 
        ' PictureBox138
        ' 
        PictureBox138.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox138, "PictureBox138")
        PictureBox138.Name = "PictureBox138"
        PictureBox138.TabStop = False
        ' 
        ' PictureBox139
        ' 
        PictureBox139.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox139, "PictureBox139")
        PictureBox139.Name = "PictureBox139"
        PictureBox139.TabStop = False
        ' 
        ' PictureBox140
        ' 
        PictureBox140.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox140, "PictureBox140")
        PictureBox140.Name = "PictureBox140"
        PictureBox140.TabStop = False
        ' 
        ' PictureBox278
        ' 
        PictureBox278.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox278, "PictureBox278")
        PictureBox278.Name = "PictureBox278"
        PictureBox278.TabStop = False
        ' 
        ' TabPage3
        ' 
        TabPage3.Controls.Add(FlowLayoutPanel3)
        resources.ApplyResources(TabPage3, "TabPage3")
        TabPage3.Name = "TabPage3"
        TabPage3.UseVisualStyleBackColor = True
        ' 
        ' FlowLayoutPanel3
        ' 
        resources.ApplyResources(FlowLayoutPanel3, "FlowLayoutPanel3")
        FlowLayoutPanel3.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel3.Controls.Add(PictureBox141)
        FlowLayoutPanel3.Controls.Add(PictureBox142)
        FlowLayoutPanel3.Controls.Add(PictureBox143)
        FlowLayoutPanel3.Controls.Add(PictureBox144)
        FlowLayoutPanel3.Controls.Add(PictureBox145)
        FlowLayoutPanel3.Controls.Add(PictureBox146)
        FlowLayoutPanel3.Controls.Add(PictureBox147)
        FlowLayoutPanel3.Controls.Add(PictureBox148)
        FlowLayoutPanel3.Controls.Add(PictureBox149)
        FlowLayoutPanel3.Controls.Add(PictureBox150)
        FlowLayoutPanel3.Controls.Add(PictureBox151)
        FlowLayoutPanel3.Controls.Add(PictureBox152)
        FlowLayoutPanel3.Controls.Add(PictureBox153)
        FlowLayoutPanel3.Controls.Add(PictureBox154)
        FlowLayoutPanel3.Controls.Add(PictureBox155)
        FlowLayoutPanel3.Controls.Add(PictureBox156)
        FlowLayoutPanel3.Controls.Add(PictureBox157)
        FlowLayoutPanel3.Controls.Add(PictureBox158)
        FlowLayoutPanel3.Controls.Add(PictureBox159)
        FlowLayoutPanel3.Controls.Add(PictureBox160)
        FlowLayoutPanel3.Controls.Add(PictureBox161)
        FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        ' 
        ' PictureBox141
        ' 
        PictureBox141.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox141, "PictureBox141")
        PictureBox141.Name = "PictureBox141"
        PictureBox141.TabStop = False
        ' 
        ' PictureBox142
        ' 
        PictureBox142.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox142, "PictureBox142")
        PictureBox142.Name = "PictureBox142"
        PictureBox142.TabStop = False
        ' 
        ' PictureBox143
        ' 
        PictureBox143.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox143, "PictureBox143")
        PictureBox143.Name = "PictureBox143"
        PictureBox143.TabStop = False
        ' 
        ' PictureBox144
        ' 
        PictureBox144.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox144, "PictureBox144")
        PictureBox144.Name = "PictureBox144"
        PictureBox144.TabStop = False
        ' 
        ' PictureBox145
        ' 
        PictureBox145.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox145, "PictureBox145")
        PictureBox145.Name = "PictureBox145"
        PictureBox145.TabStop = False
        ' 
        ' PictureBox146
        ' 
        PictureBox146.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox146, "PictureBox146")
        PictureBox146.Name = "PictureBox146"
        PictureBox146.TabStop = False
        ' 
        ' PictureBox147
        ' 
        PictureBox147.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox147, "PictureBox147")
        PictureBox147.Name = "PictureBox147"
        PictureBox147.TabStop = False
        ' 
        ' PictureBox148
        ' 
        PictureBox148.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox148, "PictureBox148")
        PictureBox148.Name = "PictureBox148"
        PictureBox148.TabStop = False
        ' 
        ' PictureBox149
        ' 
        PictureBox149.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox149, "PictureBox149")
        PictureBox149.Name = "PictureBox149"
        PictureBox149.TabStop = False
        ' 
        ' PictureBox150
        ' 
        PictureBox150.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox150, "PictureBox150")
        PictureBox150.Name = "PictureBox150"
        PictureBox150.TabStop = False
        ' 
        ' PictureBox151
        ' 
        PictureBox151.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox151, "PictureBox151")
        PictureBox151.Name = "PictureBox151"
        PictureBox151.TabStop = False
        ' 
        ' PictureBox152
        ' 
        PictureBox152.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox152, "PictureBox152")
        PictureBox152.Name = "PictureBox152"
        PictureBox152.TabStop = False
        ' 
        ' PictureBox153
        ' 
        PictureBox153.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox153, "PictureBox153")
        PictureBox153.Name = "PictureBox153"
        PictureBox153.TabStop = False
        ' 
        ' PictureBox154
        ' 
        PictureBox154.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox154, "PictureBox154")
        PictureBox154.Name = "PictureBox154"
        PictureBox154.TabStop = False
        ' 
        ' PictureBox155
        ' 
        PictureBox155.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox155, "PictureBox155")
        PictureBox155.Name = "PictureBox155"
        PictureBox155.TabStop = False
        ' 
        ' PictureBox156
        ' 
        PictureBox156.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox156, "PictureBox156")
        PictureBox156.Name = "PictureBox156"
        PictureBox156.TabStop = False
        ' 
        ' PictureBox157
        ' 
        PictureBox157.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox157, "PictureBox157")
        PictureBox157.Name = "PictureBox157"
        PictureBox157.TabStop = False
        ' 
        ' PictureBox158
        ' 
        PictureBox158.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox158, "PictureBox158")
        PictureBox158.Name = "PictureBox158"
        PictureBox158.TabStop = False
        ' 
        ' PictureBox159
        ' 
        PictureBox159.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox159, "PictureBox159")
        PictureBox159.Name = "PictureBox159"
        PictureBox159.TabStop = False
        ' 
        ' PictureBox160
        ' 
        PictureBox160.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox160, "PictureBox160")
        PictureBox160.Name = "PictureBox160"
        PictureBox160.TabStop = False
        ' 
        ' PictureBox161
        ' 
        PictureBox161.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox161, "PictureBox161")
        PictureBox161.Name = "PictureBox161"
        PictureBox161.TabStop = False
        ' 
        ' TabPage4
        ' 
        TabPage4.Controls.Add(FlowLayoutPanel4)
        resources.ApplyResources(TabPage4, "TabPage4")
        TabPage4.Name = "TabPage4"
        TabPage4.UseVisualStyleBackColor = True
        ' 
        ' FlowLayoutPanel4
        ' 
        resources.ApplyResources(FlowLayoutPanel4, "FlowLayoutPanel4")
        FlowLayoutPanel4.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel4.BorderStyle = BorderStyle.Fixed3D
        FlowLayoutPanel4.Controls.Add(PictureBox163)
        FlowLayoutPanel4.Controls.Add(PictureBox164)
        FlowLayoutPanel4.Controls.Add(PictureBox165)
        FlowLayoutPanel4.Controls.Add(PictureBox166)
        FlowLayoutPanel4.Controls.Add(PictureBox167)
        FlowLayoutPanel4.Controls.Add(PictureBox168)
        FlowLayoutPanel4.Controls.Add(PictureBox169)
        FlowLayoutPanel4.Controls.Add(PictureBox170)
        FlowLayoutPanel4.Controls.Add(PictureBox171)
        FlowLayoutPanel4.Controls.Add(PictureBox172)
        FlowLayoutPanel4.Controls.Add(PictureBox173)
        FlowLayoutPanel4.Controls.Add(PictureBox174)
        FlowLayoutPanel4.Controls.Add(PictureBox175)
        FlowLayoutPanel4.Controls.Add(PictureBox176)
        FlowLayoutPanel4.Controls.Add(PictureBox177)
        FlowLayoutPanel4.Controls.Add(PictureBox178)
        FlowLayoutPanel4.Controls.Add(PictureBox179)
        FlowLayoutPanel4.Controls.Add(PictureBox180)
        FlowLayoutPanel4.Controls.Add(PictureBox181)
        FlowLayoutPanel4.Controls.Add(PictureBox182)
        FlowLayoutPanel4.Controls.Add(PictureBox183)
        FlowLayoutPanel4.Controls.Add(PictureBox184)
        FlowLayoutPanel4.Controls.Add(PictureBox185)
        FlowLayoutPanel4.Controls.Add(PictureBox186)
        FlowLayoutPanel4.Controls.Add(PictureBox187)
        FlowLayoutPanel4.Controls.Add(PictureBox188)
        FlowLayoutPanel4.Controls.Add(PictureBox189)
        FlowLayoutPanel4.Controls.Add(PictureBox190)
        FlowLayoutPanel4.Controls.Add(PictureBox191)
        FlowLayoutPanel4.Controls.Add(PictureBox192)
        FlowLayoutPanel4.Controls.Add(PictureBox193)
        FlowLayoutPanel4.Controls.Add(PictureBox194)
        FlowLayoutPanel4.Controls.Add(PictureBox195)
        FlowLayoutPanel4.Controls.Add(PictureBox196)
        FlowLayoutPanel4.Controls.Add(PictureBox197)
        FlowLayoutPanel4.Controls.Add(PictureBox198)
        FlowLayoutPanel4.Controls.Add(PictureBox199)
        FlowLayoutPanel4.Controls.Add(PictureBox200)
        FlowLayoutPanel4.Controls.Add(PictureBox201)
        FlowLayoutPanel4.Controls.Add(PictureBox202)
        FlowLayoutPanel4.Controls.Add(PictureBox203)
        FlowLayoutPanel4.Controls.Add(PictureBox204)
        FlowLayoutPanel4.Controls.Add(PictureBox205)
        FlowLayoutPanel4.Controls.Add(PictureBox206)
        FlowLayoutPanel4.Controls.Add(PictureBox207)
        FlowLayoutPanel4.Controls.Add(PictureBox208)
        FlowLayoutPanel4.Controls.Add(PictureBox209)
        FlowLayoutPanel4.Controls.Add(PictureBox210)
        FlowLayoutPanel4.Controls.Add(PictureBox211)
        FlowLayoutPanel4.Controls.Add(PictureBox212)
        FlowLayoutPanel4.Controls.Add(PictureBox213)
        FlowLayoutPanel4.Controls.Add(PictureBox214)
        FlowLayoutPanel4.Controls.Add(PictureBox215)
        FlowLayoutPanel4.Controls.Add(PictureBox216)
        FlowLayoutPanel4.Controls.Add(PictureBox217)
        FlowLayoutPanel4.Controls.Add(PictureBox218)
        FlowLayoutPanel4.Controls.Add(PictureBox219)
        FlowLayoutPanel4.Controls.Add(PictureBox220)
        FlowLayoutPanel4.Controls.Add(PictureBox221)
        FlowLayoutPanel4.Controls.Add(PictureBox222)
        FlowLayoutPanel4.Controls.Add(PictureBox223)
        FlowLayoutPanel4.Controls.Add(PictureBox224)
        FlowLayoutPanel4.Controls.Add(PictureBox225)
        FlowLayoutPanel4.Controls.Add(PictureBox226)
        FlowLayoutPanel4.Controls.Add(PictureBox227)
        FlowLayoutPanel4.Controls.Add(PictureBox228)
        FlowLayoutPanel4.Controls.Add(PictureBox229)
        FlowLayoutPanel4.Controls.Add(PictureBox230)
        FlowLayoutPanel4.Controls.Add(PictureBox231)
        FlowLayoutPanel4.Controls.Add(PictureBox232)
        FlowLayoutPanel4.Controls.Add(PictureBox233)
        FlowLayoutPanel4.Controls.Add(PictureBox234)
        FlowLayoutPanel4.Controls.Add(PictureBox235)
        FlowLayoutPanel4.Controls.Add(PictureBox236)
        FlowLayoutPanel4.Controls.Add(PictureBox237)
        FlowLayoutPanel4.Controls.Add(PictureBox238)
        FlowLayoutPanel4.Controls.Add(PictureBox239)
        FlowLayoutPanel4.Controls.Add(PictureBox240)
        FlowLayoutPanel4.Controls.Add(PictureBox241)
        FlowLayoutPanel4.Controls.Add(PictureBox242)
        FlowLayoutPanel4.Controls.Add(PictureBox243)
        FlowLayoutPanel4.Controls.Add(PictureBox244)
        FlowLayoutPanel4.Controls.Add(PictureBox245)
        FlowLayoutPanel4.Controls.Add(PictureBox246)
        FlowLayoutPanel4.Controls.Add(PictureBox247)
        FlowLayoutPanel4.Controls.Add(PictureBox248)
        FlowLayoutPanel4.Controls.Add(PictureBox249)
        FlowLayoutPanel4.Controls.Add(PictureBox250)
        FlowLayoutPanel4.Controls.Add(PictureBox251)
        FlowLayoutPanel4.Controls.Add(PictureBox252)
        FlowLayoutPanel4.Controls.Add(PictureBox253)
        FlowLayoutPanel4.Controls.Add(PictureBox254)
        FlowLayoutPanel4.Controls.Add(PictureBox255)
        FlowLayoutPanel4.Controls.Add(PictureBox256)
        FlowLayoutPanel4.Controls.Add(PictureBox257)
        FlowLayoutPanel4.Controls.Add(PictureBox258)
        FlowLayoutPanel4.Controls.Add(PictureBox259)
        FlowLayoutPanel4.Controls.Add(PictureBox260)
        FlowLayoutPanel4.Controls.Add(PictureBox261)
        FlowLayoutPanel4.Controls.Add(PictureBox262)
        FlowLayoutPanel4.Controls.Add(PictureBox263)
        FlowLayoutPanel4.Controls.Add(PictureBox264)
        FlowLayoutPanel4.Controls.Add(PictureBox265)
        FlowLayoutPanel4.Controls.Add(PictureBox266)
        FlowLayoutPanel4.Controls.Add(PictureBox267)
        FlowLayoutPanel4.Controls.Add(PictureBox268)
        FlowLayoutPanel4.Controls.Add(PictureBox269)
        FlowLayoutPanel4.Controls.Add(PictureBox270)
        FlowLayoutPanel4.Controls.Add(PictureBox271)
        FlowLayoutPanel4.Controls.Add(PictureBox272)
        FlowLayoutPanel4.Controls.Add(PictureBox273)
        FlowLayoutPanel4.Controls.Add(PictureBox274)
        FlowLayoutPanel4.Controls.Add(PictureBox275)
        FlowLayoutPanel4.Controls.Add(PictureBox276)
        FlowLayoutPanel4.Controls.Add(PictureBox277)
        FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        ' 
        ' PictureBox163
        ' 
        PictureBox163.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox163, "PictureBox163")
        PictureBox163.Name = "PictureBox163"
        PictureBox163.TabStop = False
        ' 
        ' PictureBox164
        ' 
        PictureBox164.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox164, "PictureBox164")
        PictureBox164.Name = "PictureBox164"
        PictureBox164.TabStop = False
        ' 
        ' PictureBox165
        ' 
        PictureBox165.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox165, "PictureBox165")
        PictureBox165.Name = "PictureBox165"
        PictureBox165.TabStop = False
        ' 
        ' PictureBox166
        ' 
        PictureBox166.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox166, "PictureBox166")
        PictureBox166.Name = "PictureBox166"
        PictureBox166.TabStop = False
        ' 
        ' PictureBox167
        ' 
        PictureBox167.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox167, "PictureBox167")
        PictureBox167.Name = "PictureBox167"
        PictureBox167.TabStop = False
        ' 
        ' PictureBox168
        ' 
        PictureBox168.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox168, "PictureBox168")
        PictureBox168.Name = "PictureBox168"
        PictureBox168.TabStop = False
        ' 
        ' PictureBox169
        ' 
        PictureBox169.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox169, "PictureBox169")
        PictureBox169.Name = "PictureBox169"
        PictureBox169.TabStop = False
        ' 
        ' PictureBox170
        ' 
        PictureBox170.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox170, "PictureBox170")
        PictureBox170.Name = "PictureBox170"
        PictureBox170.TabStop = False
        ' 
        ' PictureBox171
        ' 
        PictureBox171.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox171, "PictureBox171")
        PictureBox171.Name = "PictureBox171"
        PictureBox171.TabStop = False
        ' 
        ' PictureBox172
        ' 
        PictureBox172.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox172, "PictureBox172")
        PictureBox172.Name = "PictureBox172"
        PictureBox172.TabStop = False
        ' 
        ' PictureBox173
        ' 
        PictureBox173.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox173, "PictureBox173")
        PictureBox173.Name = "PictureBox173"
        PictureBox173.TabStop = False
        ' 
        ' PictureBox174
        ' 
        PictureBox174.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox174, "PictureBox174")
        PictureBox174.Name = "PictureBox174"
        PictureBox174.TabStop = False
        ' 
        ' PictureBox175
        ' 
        PictureBox175.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox175, "PictureBox175")
        PictureBox175.Name = "PictureBox175"
        PictureBox175.TabStop = False
        ' 
        ' PictureBox176
        ' 
        PictureBox176.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox176, "PictureBox176")
        PictureBox176.Name = "PictureBox176"
        PictureBox176.TabStop = False
        ' 
        ' PictureBox177
        ' 
        PictureBox177.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox177, "PictureBox177")
        PictureBox177.Name = "PictureBox177"
        PictureBox177.TabStop = False
        ' 
        ' PictureBox178
        ' 
        PictureBox178.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox178, "PictureBox178")
        PictureBox178.Name = "PictureBox178"
        PictureBox178.TabStop = False
        ' 
        ' PictureBox179
        ' 
        PictureBox179.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox179, "PictureBox179")
        PictureBox179.Name = "PictureBox179"
        PictureBox179.TabStop = False
        ' 
        ' PictureBox180
        ' 
        PictureBox180.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox180, "PictureBox180")
        PictureBox180.Name = "PictureBox180"
        PictureBox180.TabStop = False
        ' 
        ' PictureBox181
        ' 
        PictureBox181.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox181, "PictureBox181")
        PictureBox181.Name = "PictureBox181"
        PictureBox181.TabStop = False
        ' 
        ' PictureBox182
        ' 
        PictureBox182.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox182, "PictureBox182")
        PictureBox182.Name = "PictureBox182"
        PictureBox182.TabStop = False
        ' 
        ' PictureBox183
        ' 
        PictureBox183.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox183, "PictureBox183")
        PictureBox183.Name = "PictureBox183"
        PictureBox183.TabStop = False
        ' 
        ' PictureBox184
        ' 
        PictureBox184.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox184, "PictureBox184")
        PictureBox184.Name = "PictureBox184"
        PictureBox184.TabStop = False
        ' 
        ' PictureBox185
        ' 
        PictureBox185.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox185, "PictureBox185")
        PictureBox185.Name = "PictureBox185"
        PictureBox185.TabStop = False
        ' 
        ' PictureBox186
        ' 
        PictureBox186.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox186, "PictureBox186")
        PictureBox186.Name = "PictureBox186"
        PictureBox186.TabStop = False
        ' 
        ' PictureBox187
        ' 
        PictureBox187.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox187, "PictureBox187")
        PictureBox187.Name = "PictureBox187"
        PictureBox187.TabStop = False
        ' 
        ' PictureBox188
        ' 
        PictureBox188.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox188, "PictureBox188")
        PictureBox188.Name = "PictureBox188"
        PictureBox188.TabStop = False
        ' 
        ' PictureBox189
        ' 
        PictureBox189.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox189, "PictureBox189")
        PictureBox189.Name = "PictureBox189"
        PictureBox189.TabStop = False
        ' 
        ' PictureBox190
        ' 
        PictureBox190.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox190, "PictureBox190")
        PictureBox190.Name = "PictureBox190"
        PictureBox190.TabStop = False
        ' 
        ' PictureBox191
        ' 
        PictureBox191.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox191, "PictureBox191")
        PictureBox191.Name = "PictureBox191"
        PictureBox191.TabStop = False
        ' 
        ' PictureBox192
        ' 
        PictureBox192.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox192, "PictureBox192")
        PictureBox192.Name = "PictureBox192"
        PictureBox192.TabStop = False
        ' 
        ' PictureBox193
        ' 
        PictureBox193.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox193, "PictureBox193")
        PictureBox193.Name = "PictureBox193"
        PictureBox193.TabStop = False
        ' 
        ' PictureBox194
        ' 
        PictureBox194.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox194, "PictureBox194")
        PictureBox194.Name = "PictureBox194"
        PictureBox194.TabStop = False
        ' 
        ' PictureBox195
        ' 
        PictureBox195.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox195, "PictureBox195")
        PictureBox195.Name = "PictureBox195"
        PictureBox195.TabStop = False
        ' 
        ' PictureBox196
        ' 
        PictureBox196.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox196, "PictureBox196")
        PictureBox196.Name = "PictureBox196"
    End Sub

End Class
