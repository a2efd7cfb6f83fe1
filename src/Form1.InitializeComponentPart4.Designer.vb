Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox196.TabStop = False
        Me.PictureBox197.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox197, "PictureBox197")
        Me.PictureBox197.Name = "PictureBox197"
        Me.PictureBox197.TabStop = False
        Me.PictureBox198.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox198, "PictureBox198")
        Me.PictureBox198.Name = "PictureBox198"
        Me.PictureBox198.TabStop = False
        Me.PictureBox199.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox199, "PictureBox199")
        Me.PictureBox199.Name = "PictureBox199"
        Me.PictureBox199.TabStop = False
        Me.PictureBox200.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox200, "PictureBox200")
        Me.PictureBox200.Name = "PictureBox200"
        Me.PictureBox200.TabStop = False
        Me.PictureBox201.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox201, "PictureBox201")
        Me.PictureBox201.Name = "PictureBox201"
        Me.PictureBox201.TabStop = False
        Me.PictureBox202.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox202, "PictureBox202")
        Me.PictureBox202.Name = "PictureBox202"
        Me.PictureBox202.TabStop = False
        Me.PictureBox203.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox203, "PictureBox203")
        Me.PictureBox203.Name = "PictureBox203"
        Me.PictureBox203.TabStop = False
        Me.PictureBox204.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox204, "PictureBox204")
        Me.PictureBox204.Name = "PictureBox204"
        Me.PictureBox204.TabStop = False
        Me.PictureBox205.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox205, "PictureBox205")
        Me.PictureBox205.Name = "PictureBox205"
        Me.PictureBox205.TabStop = False
        Me.PictureBox206.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox206, "PictureBox206")
        Me.PictureBox206.Name = "PictureBox206"
        Me.PictureBox206.TabStop = False
        Me.PictureBox207.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox207, "PictureBox207")
        Me.PictureBox207.Name = "PictureBox207"
        Me.PictureBox207.TabStop = False
        Me.PictureBox208.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox208, "PictureBox208")
        Me.PictureBox208.Name = "PictureBox208"
        Me.PictureBox208.TabStop = False
        Me.PictureBox209.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox209, "PictureBox209")
        Me.PictureBox209.Name = "PictureBox209"
        Me.PictureBox209.TabStop = False
        Me.PictureBox210.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox210, "PictureBox210")
        Me.PictureBox210.Name = "PictureBox210"
        Me.PictureBox210.TabStop = False
        Me.PictureBox211.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox211, "PictureBox211")
        Me.PictureBox211.Name = "PictureBox211"
        Me.PictureBox211.TabStop = False
        Me.PictureBox212.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox212, "PictureBox212")
        Me.PictureBox212.Name = "PictureBox212"
        Me.PictureBox212.TabStop = False
        Me.PictureBox213.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox213, "PictureBox213")
        Me.PictureBox213.Name = "PictureBox213"
        Me.PictureBox213.TabStop = False
        Me.PictureBox214.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox214, "PictureBox214")
        Me.PictureBox214.Name = "PictureBox214"
        Me.PictureBox214.TabStop = False
        Me.PictureBox215.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox215, "PictureBox215")
        Me.PictureBox215.Name = "PictureBox215"
        Me.PictureBox215.TabStop = False
        Me.PictureBox216.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox216, "PictureBox216")
        Me.PictureBox216.Name = "PictureBox216"
        Me.PictureBox216.TabStop = False
        Me.PictureBox217.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox217, "PictureBox217")
        Me.PictureBox217.Name = "PictureBox217"
        Me.PictureBox217.TabStop = False
        Me.PictureBox218.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox218, "PictureBox218")
        Me.PictureBox218.Name = "PictureBox218"
        Me.PictureBox218.TabStop = False
        Me.PictureBox219.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox219, "PictureBox219")
        Me.PictureBox219.Name = "PictureBox219"
        Me.PictureBox219.TabStop = False
        Me.PictureBox220.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox220, "PictureBox220")
        Me.PictureBox220.Name = "PictureBox220"
        Me.PictureBox220.TabStop = False
        Me.PictureBox221.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox221, "PictureBox221")
        Me.PictureBox221.Name = "PictureBox221"
        Me.PictureBox221.TabStop = False
        Me.PictureBox222.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox222, "PictureBox222")
        Me.PictureBox222.Name = "PictureBox222"
        Me.PictureBox222.TabStop = False
        Me.PictureBox223.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox223, "PictureBox223")
        Me.PictureBox223.Name = "PictureBox223"
        Me.PictureBox223.TabStop = False
        Me.PictureBox224.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox224, "PictureBox224")
        Me.PictureBox224.Name = "PictureBox224"
        Me.PictureBox224.TabStop = False
        Me.PictureBox225.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox225, "PictureBox225")
        Me.PictureBox225.Name = "PictureBox225"
        Me.PictureBox225.TabStop = False
        Me.PictureBox226.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox226, "PictureBox226")
        Me.PictureBox226.Name = "PictureBox226"
        Me.PictureBox226.TabStop = False
        Me.PictureBox227.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox227, "PictureBox227")
        Me.PictureBox227.Name = "PictureBox227"
        Me.PictureBox227.TabStop = False
        Me.PictureBox228.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox228, "PictureBox228")
        Me.PictureBox228.Name = "PictureBox228"
        Me.PictureBox228.TabStop = False
        Me.PictureBox229.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox229, "PictureBox229")
        Me.PictureBox229.Name = "PictureBox229"
        Me.PictureBox229.TabStop = False
        Me.PictureBox230.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox230, "PictureBox230")
        Me.PictureBox230.Name = "PictureBox230"
        Me.PictureBox230.TabStop = False
        Me.PictureBox231.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox231, "PictureBox231")
        Me.PictureBox231.Name = "PictureBox231"
        Me.PictureBox231.TabStop = False
        Me.PictureBox232.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox232, "PictureBox232")
        Me.PictureBox232.Name = "PictureBox232"
        Me.PictureBox232.TabStop = False
        Me.PictureBox233.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox233, "PictureBox233")
        Me.PictureBox233.Name = "PictureBox233"
        Me.PictureBox233.TabStop = False
        Me.PictureBox234.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox234, "PictureBox234")
        Me.PictureBox234.Name = "PictureBox234"
        Me.PictureBox234.TabStop = False
        Me.PictureBox235.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox235, "PictureBox235")
        Me.PictureBox235.Name = "PictureBox235"
        Me.PictureBox235.TabStop = False
        Me.PictureBox236.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox236, "PictureBox236")
        Me.PictureBox236.Name = "PictureBox236"
        Me.PictureBox236.TabStop = False
        Me.PictureBox237.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox237, "PictureBox237")
        Me.PictureBox237.Name = "PictureBox237"
        Me.PictureBox237.TabStop = False
        Me.PictureBox238.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox238, "PictureBox238")
        Me.PictureBox238.Name = "PictureBox238"
        Me.PictureBox238.TabStop = False
        Me.PictureBox239.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox239, "PictureBox239")
        Me.PictureBox239.Name = "PictureBox239"
        Me.PictureBox239.TabStop = False
        Me.PictureBox240.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox240, "PictureBox240")
        Me.PictureBox240.Name = "PictureBox240"
        Me.PictureBox240.TabStop = False
        Me.PictureBox241.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox241, "PictureBox241")
        Me.PictureBox241.Name = "PictureBox241"
        Me.PictureBox241.TabStop = False
        Me.PictureBox242.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox242, "PictureBox242")
        Me.PictureBox242.Name = "PictureBox242"
        Me.PictureBox242.TabStop = False
        Me.PictureBox243.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox243, "PictureBox243")
        Me.PictureBox243.Name = "PictureBox243"
        Me.PictureBox243.TabStop = False
        Me.PictureBox244.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox244, "PictureBox244")
        Me.PictureBox244.Name = "PictureBox244"
        Me.PictureBox244.TabStop = False
        Me.PictureBox245.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox245, "PictureBox245")
        Me.PictureBox245.Name = "PictureBox245"
        Me.PictureBox245.TabStop = False
        Me.PictureBox246.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox246, "PictureBox246")
        Me.PictureBox246.Name = "PictureBox246"
        Me.PictureBox246.TabStop = False
        Me.PictureBox247.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox247, "PictureBox247")
        Me.PictureBox247.Name = "PictureBox247"
        Me.PictureBox247.TabStop = False
        Me.PictureBox248.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox248, "PictureBox248")
        Me.PictureBox248.Name = "PictureBox248"
        Me.PictureBox248.TabStop = False
        Me.PictureBox249.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox249, "PictureBox249")
        Me.PictureBox249.Name = "PictureBox249"
        Me.PictureBox249.TabStop = False
        Me.PictureBox250.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox250, "PictureBox250")
        Me.PictureBox250.Name = "PictureBox250"
        Me.PictureBox250.TabStop = False
        Me.PictureBox251.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox251, "PictureBox251")
        Me.PictureBox251.Name = "PictureBox251"
        Me.PictureBox251.TabStop = False
        Me.PictureBox252.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox252, "PictureBox252")
        Me.PictureBox252.Name = "PictureBox252"
        Me.PictureBox252.TabStop = False
        Me.PictureBox253.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox253, "PictureBox253")
        Me.PictureBox253.Name = "PictureBox253"
        Me.PictureBox253.TabStop = False
        Me.PictureBox254.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox254, "PictureBox254")
        Me.PictureBox254.Name = "PictureBox254"
        Me.PictureBox254.TabStop = False
        Me.PictureBox255.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox255, "PictureBox255")
        Me.PictureBox255.Name = "PictureBox255"
        Me.PictureBox255.TabStop = False
        Me.PictureBox256.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox256, "PictureBox256")
        Me.PictureBox256.Name = "PictureBox256"
        Me.PictureBox256.TabStop = False
        Me.PictureBox257.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox257, "PictureBox257")
        Me.PictureBox257.Name = "PictureBox257"
        Me.PictureBox257.TabStop = False
        Me.PictureBox258.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox258, "PictureBox258")
        Me.PictureBox258.Name = "PictureBox258"
        Me.PictureBox258.TabStop = False
        Me.PictureBox259.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox259, "PictureBox259")
        Me.PictureBox259.Name = "PictureBox259"
        Me.PictureBox259.TabStop = False
        Me.PictureBox260.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox260, "PictureBox260")
        Me.PictureBox260.Name = "PictureBox260"
        Me.PictureBox260.TabStop = False
        Me.PictureBox261.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox261, "PictureBox261")
        Me.PictureBox261.Name = "PictureBox261"
        Me.PictureBox261.TabStop = False
        Me.PictureBox262.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox262, "PictureBox262")
        Me.PictureBox262.Name = "PictureBox262"
        Me.PictureBox262.TabStop = False
        Me.PictureBox263.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox263, "PictureBox263")
        Me.PictureBox263.Name = "PictureBox263"
        Me.PictureBox263.TabStop = False
        Me.PictureBox264.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox264, "PictureBox264")
        Me.PictureBox264.Name = "PictureBox264"
        Me.PictureBox264.TabStop = False
        Me.PictureBox265.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox265, "PictureBox265")
        Me.PictureBox265.Name = "PictureBox265"
        Me.PictureBox265.TabStop = False
        Me.PictureBox266.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox266, "PictureBox266")
        Me.PictureBox266.Name = "PictureBox266"
        Me.PictureBox266.TabStop = False
        Me.PictureBox267.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox267, "PictureBox267")
        Me.PictureBox267.Name = "PictureBox267"
        Me.PictureBox267.TabStop = False
        Me.PictureBox268.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox268, "PictureBox268")
        Me.PictureBox268.Name = "PictureBox268"
        Me.PictureBox268.TabStop = False
        Me.PictureBox269.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox269, "PictureBox269")
        Me.PictureBox269.Name = "PictureBox269"
        Me.PictureBox269.TabStop = False
        Me.PictureBox270.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox270, "PictureBox270")
        Me.PictureBox270.Name = "PictureBox270"
        Me.PictureBox270.TabStop = False
        Me.PictureBox271.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox271, "PictureBox271")
        Me.PictureBox271.Name = "PictureBox271"
        Me.PictureBox271.TabStop = False
        Me.PictureBox272.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox272, "PictureBox272")
        Me.PictureBox272.Name = "PictureBox272"
        Me.PictureBox272.TabStop = False
        Me.PictureBox273.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox273, "PictureBox273")
        Me.PictureBox273.Name = "PictureBox273"
        Me.PictureBox273.TabStop = False
        Me.PictureBox274.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox274, "PictureBox274")
        Me.PictureBox274.Name = "PictureBox274"
        Me.PictureBox274.TabStop = False
        Me.PictureBox275.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox275, "PictureBox275")
        Me.PictureBox275.Name = "PictureBox275"
        Me.PictureBox275.TabStop = False
        Me.PictureBox276.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox276, "PictureBox276")
        Me.PictureBox276.Name = "PictureBox276"
        Me.PictureBox276.TabStop = False
        Me.PictureBox277.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox277, "PictureBox277")
        Me.PictureBox277.Name = "PictureBox277"
        Me.PictureBox277.TabStop = False
        Me.TabPage5.Controls.Add(Me.FlowLayoutPanel5)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.FlowLayoutPanel5, "FlowLayoutPanel5")
        Me.FlowLayoutPanel5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox279)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox280)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox281)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox282)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox283)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox284)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox285)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox286)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox287)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox288)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox289)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox290)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox291)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox292)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox293)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox294)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox295)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox296)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox297)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox298)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox299)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox300)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox301)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox302)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox303)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox304)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox305)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox306)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox307)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox308)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox309)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox310)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox311)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox312)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox313)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox314)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox315)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox316)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox317)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox318)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox319)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox320)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox321)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox322)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox323)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox324)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox325)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox326)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox327)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox328)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox329)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox330)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox331)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox332)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox333)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox334)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox335)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox336)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox337)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox338)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox339)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox340)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox341)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox342)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox343)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox344)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox345)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox346)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox347)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox348)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox349)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox350)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox351)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox352)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox353)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox354)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox355)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox356)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox357)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox358)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox359)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox360)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox361)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox362)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox363)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox364)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox365)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox366)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox367)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox368)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox369)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox370)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox371)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox372)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox373)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox374)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox375)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox376)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox377)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox378)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox379)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox380)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox381)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox382)
        Me.FlowLayoutPanel5.Controls.Add(Me.PictureBox383)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.PictureBox279.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox279, "PictureBox279")
        Me.PictureBox279.Name = "PictureBox279"
        Me.PictureBox279.TabStop = False
        Me.PictureBox280.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox280, "PictureBox280")
        Me.PictureBox280.Name = "PictureBox280"
        Me.PictureBox280.TabStop = False
        Me.PictureBox281.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox281, "PictureBox281")
        Me.PictureBox281.Name = "PictureBox281"
        Me.PictureBox281.TabStop = False
        Me.PictureBox282.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox282, "PictureBox282")
        Me.PictureBox282.Name = "PictureBox282"
        Me.PictureBox282.TabStop = False
        Me.PictureBox283.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox283, "PictureBox283")
        Me.PictureBox283.Name = "PictureBox283"
        Me.PictureBox283.TabStop = False
        Me.PictureBox284.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox284, "PictureBox284")
        Me.PictureBox284.Name = "PictureBox284"
        Me.PictureBox284.TabStop = False
        Me.PictureBox285.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox285, "PictureBox285")
        Me.PictureBox285.Name = "PictureBox285"
        Me.PictureBox285.TabStop = False
        Me.PictureBox286.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox286, "PictureBox286")
        Me.PictureBox286.Name = "PictureBox286"
        Me.PictureBox286.TabStop = False
        Me.PictureBox287.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox287, "PictureBox287")
        Me.PictureBox287.Name = "PictureBox287"
        Me.PictureBox287.TabStop = False
        Me.PictureBox288.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox288, "PictureBox288")
        Me.PictureBox288.Name = "PictureBox288"
        Me.PictureBox288.TabStop = False
        Me.PictureBox289.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox289, "PictureBox289")
        Me.PictureBox289.Name = "PictureBox289"
        Me.PictureBox289.TabStop = False
        Me.PictureBox290.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox290, "PictureBox290")
        Me.PictureBox290.Name = "PictureBox290"
        Me.PictureBox290.TabStop = False
        Me.PictureBox291.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox291, "PictureBox291")
        Me.PictureBox291.Name = "PictureBox291"
        Me.PictureBox291.TabStop = False
        Me.PictureBox292.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox292, "PictureBox292")
        Me.PictureBox292.Name = "PictureBox292"
        Me.PictureBox292.TabStop = False
        Me.PictureBox293.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox293, "PictureBox293")
        Me.PictureBox293.Name = "PictureBox293"
        Me.PictureBox293.TabStop = False
        Me.PictureBox294.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox294, "PictureBox294")
        Me.PictureBox294.Name = "PictureBox294"
        Me.PictureBox294.TabStop = False
        Me.PictureBox295.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox295, "PictureBox295")
        Me.PictureBox295.Name = "PictureBox295"
        Me.PictureBox295.TabStop = False
        Me.PictureBox296.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox296, "PictureBox296")
        Me.PictureBox296.Name = "PictureBox296"
        Me.PictureBox296.TabStop = False
        Me.PictureBox297.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox297, "PictureBox297")
        Me.PictureBox297.Name = "PictureBox297"
        Me.PictureBox297.TabStop = False
        Me.PictureBox298.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox298, "PictureBox298")
        Me.PictureBox298.Name = "PictureBox298"
        Me.PictureBox298.TabStop = False
        Me.PictureBox299.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox299, "PictureBox299")
        Me.PictureBox299.Name = "PictureBox299"
        Me.PictureBox299.TabStop = False
        Me.PictureBox300.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox300, "PictureBox300")
        Me.PictureBox300.Name = "PictureBox300"
        Me.PictureBox300.TabStop = False
        Me.PictureBox301.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox301, "PictureBox301")
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.TabStop = False
        Me.PictureBox302.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox302, "PictureBox302")
        Me.PictureBox302.Name = "PictureBox302"
        Me.PictureBox302.TabStop = False
        Me.PictureBox303.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox303, "PictureBox303")
        Me.PictureBox303.Name = "PictureBox303"
        Me.PictureBox303.TabStop = False
        Me.PictureBox304.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox304, "PictureBox304")
        Me.PictureBox304.Name = "PictureBox304"
        Me.PictureBox304.TabStop = False
        Me.PictureBox305.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox305, "PictureBox305")
        Me.PictureBox305.Name = "PictureBox305"
        Me.PictureBox305.TabStop = False
        Me.PictureBox306.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox306, "PictureBox306")
        Me.PictureBox306.Name = "PictureBox306"
        Me.PictureBox306.TabStop = False
        Me.PictureBox307.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox307, "PictureBox307")
        Me.PictureBox307.Name = "PictureBox307"
        Me.PictureBox307.TabStop = False
        Me.PictureBox308.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox308, "PictureBox308")
        Me.PictureBox308.Name = "PictureBox308"
        Me.PictureBox308.TabStop = False
        Me.PictureBox309.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox309, "PictureBox309")
        Me.PictureBox309.Name = "PictureBox309"
        Me.PictureBox309.TabStop = False
        Me.PictureBox310.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox310, "PictureBox310")
        Me.PictureBox310.Name = "PictureBox310"
        Me.PictureBox310.TabStop = False
        Me.PictureBox311.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox311, "PictureBox311")
        Me.PictureBox311.Name = "PictureBox311"
        Me.PictureBox311.TabStop = False
        Me.PictureBox312.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox312, "PictureBox312")
        Me.PictureBox312.Name = "PictureBox312"
        Me.PictureBox312.TabStop = False
        Me.PictureBox313.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox313, "PictureBox313")
        Me.PictureBox313.Name = "PictureBox313"
        Me.PictureBox313.TabStop = False
        Me.PictureBox314.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox314, "PictureBox314")
        Me.PictureBox314.Name = "PictureBox314"
        Me.PictureBox314.TabStop = False
        Me.PictureBox315.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox315, "PictureBox315")
        Me.PictureBox315.Name = "PictureBox315"
        Me.PictureBox315.TabStop = False
        Me.PictureBox316.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox316, "PictureBox316")
        Me.PictureBox316.Name = "PictureBox316"
        Me.PictureBox316.TabStop = False
        Me.PictureBox317.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox317, "PictureBox317")
        Me.PictureBox317.Name = "PictureBox317"
        Me.PictureBox317.TabStop = False
        Me.PictureBox318.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox318, "PictureBox318")
        Me.PictureBox318.Name = "PictureBox318"
        Me.PictureBox318.TabStop = False
        Me.PictureBox319.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox319, "PictureBox319")
        Me.PictureBox319.Name = "PictureBox319"
        Me.PictureBox319.TabStop = False
        Me.PictureBox320.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox320, "PictureBox320")
        Me.PictureBox320.Name = "PictureBox320"
        Me.PictureBox320.TabStop = False
        Me.PictureBox321.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox321, "PictureBox321")
        Me.PictureBox321.Name = "PictureBox321"
        Me.PictureBox321.TabStop = False
        Me.PictureBox322.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox322, "PictureBox322")
        Me.PictureBox322.Name = "PictureBox322"
        Me.PictureBox322.TabStop = False
        Me.PictureBox323.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox323, "PictureBox323")
        Me.PictureBox323.Name = "PictureBox323"
        Me.PictureBox323.TabStop = False
        Me.PictureBox324.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox324, "PictureBox324")
        Me.PictureBox324.Name = "PictureBox324"
        Me.PictureBox324.TabStop = False
        Me.PictureBox325.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox325, "PictureBox325")
        Me.PictureBox325.Name = "PictureBox325"
        Me.PictureBox325.TabStop = False
        Me.PictureBox326.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox326, "PictureBox326")
        Me.PictureBox326.Name = "PictureBox326"
        Me.PictureBox326.TabStop = False
        Me.PictureBox327.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox327, "PictureBox327")
        Me.PictureBox327.Name = "PictureBox327"
        Me.PictureBox327.TabStop = False
        Me.PictureBox328.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox328, "PictureBox328")
        Me.PictureBox328.Name = "PictureBox328"
        Me.PictureBox328.TabStop = False
        Me.PictureBox329.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox329, "PictureBox329")
        Me.PictureBox329.Name = "PictureBox329"
        Me.PictureBox329.TabStop = False
        Me.PictureBox330.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox330, "PictureBox330")
        Me.PictureBox330.Name = "PictureBox330"
        Me.PictureBox330.TabStop = False
        Me.PictureBox331.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox331, "PictureBox331")
        Me.PictureBox331.Name = "PictureBox331"
        Me.PictureBox331.TabStop = False
        Me.PictureBox332.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox332, "PictureBox332")
        Me.PictureBox332.Name = "PictureBox332"
        Me.PictureBox332.TabStop = False
        Me.PictureBox333.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox333, "PictureBox333")
        Me.PictureBox333.Name = "PictureBox333"
        Me.PictureBox333.TabStop = False
        Me.PictureBox334.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox334, "PictureBox334")
        Me.PictureBox334.Name = "PictureBox334"
        Me.PictureBox334.TabStop = False
        Me.PictureBox335.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox335, "PictureBox335")
        Me.PictureBox335.Name = "PictureBox335"
        Me.PictureBox335.TabStop = False
        Me.PictureBox336.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox336, "PictureBox336")
        Me.PictureBox336.Name = "PictureBox336"
        Me.PictureBox336.TabStop = False
        Me.PictureBox337.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox337, "PictureBox337")
        Me.PictureBox337.Name = "PictureBox337"
        Me.PictureBox337.TabStop = False
        Me.PictureBox338.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox338, "PictureBox338")
        Me.PictureBox338.Name = "PictureBox338"
        Me.PictureBox338.TabStop = False
        Me.PictureBox339.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox339, "PictureBox339")
        Me.PictureBox339.Name = "PictureBox339"
        Me.PictureBox339.TabStop = False
        Me.PictureBox340.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox340, "PictureBox340")
        Me.PictureBox340.Name = "PictureBox340"
        Me.PictureBox340.TabStop = False
        Me.PictureBox341.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox341, "PictureBox341")
        Me.PictureBox341.Name = "PictureBox341"
        Me.PictureBox341.TabStop = False
        Me.PictureBox342.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox342, "PictureBox342")
        Me.PictureBox342.Name = "PictureBox342"
        Me.PictureBox342.TabStop = False
        Me.PictureBox343.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox343, "PictureBox343")
        Me.PictureBox343.Name = "PictureBox343"
        Me.PictureBox343.TabStop = False
        Me.PictureBox344.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox344, "PictureBox344")
        Me.PictureBox344.Name = "PictureBox344"
        Me.PictureBox344.TabStop = False
        Me.PictureBox345.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox345, "PictureBox345")
        Me.PictureBox345.Name = "PictureBox345"
        Me.PictureBox345.TabStop = False
        Me.PictureBox346.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox346, "PictureBox346")
        Me.PictureBox346.Name = "PictureBox346"
        Me.PictureBox346.TabStop = False
        Me.PictureBox347.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox347, "PictureBox347")
        Me.PictureBox347.Name = "PictureBox347"
        Me.PictureBox347.TabStop = False
        Me.PictureBox348.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox348, "PictureBox348")
        Me.PictureBox348.Name = "PictureBox348"
        Me.PictureBox348.TabStop = False
        Me.PictureBox349.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox349, "PictureBox349")
        Me.PictureBox349.Name = "PictureBox349"
        Me.PictureBox349.TabStop = False
        Me.PictureBox350.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox350, "PictureBox350")
        Me.PictureBox350.Name = "PictureBox350"
        Me.PictureBox350.TabStop = False
        Me.PictureBox351.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox351, "PictureBox351")
        Me.PictureBox351.Name = "PictureBox351"
        Me.PictureBox351.TabStop = False
        Me.PictureBox352.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox352, "PictureBox352")
        Me.PictureBox352.Name = "PictureBox352"
        Me.PictureBox352.TabStop = False
        Me.PictureBox353.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox353, "PictureBox353")
        Me.PictureBox353.Name = "PictureBox353"
        Me.PictureBox353.TabStop = False
        Me.PictureBox354.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox354, "PictureBox354")
        Me.PictureBox354.Name = "PictureBox354"
        Me.PictureBox354.TabStop = False
        Me.PictureBox355.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox355, "PictureBox355")
        Me.PictureBox355.Name = "PictureBox355"
        Me.PictureBox355.TabStop = False
        Me.PictureBox356.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox356, "PictureBox356")
        Me.PictureBox356.Name = "PictureBox356"
        Me.PictureBox356.TabStop = False
        Me.PictureBox357.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox357, "PictureBox357")
        Me.PictureBox357.Name = "PictureBox357"
        Me.PictureBox357.TabStop = False
        Me.PictureBox358.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox358, "PictureBox358")
        Me.PictureBox358.Name = "PictureBox358"
        Me.PictureBox358.TabStop = False
        Me.PictureBox359.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox359, "PictureBox359")
        Me.PictureBox359.Name = "PictureBox359"
        Me.PictureBox359.TabStop = False
        Me.PictureBox360.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox360, "PictureBox360")
        Me.PictureBox360.Name = "PictureBox360"
        Me.PictureBox360.TabStop = False
        Me.PictureBox361.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox361, "PictureBox361")
        Me.PictureBox361.Name = "PictureBox361"
        Me.PictureBox361.TabStop = False
        Me.PictureBox362.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox362, "PictureBox362")
        Me.PictureBox362.Name = "PictureBox362"
        Me.PictureBox362.TabStop = False
        Me.PictureBox363.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox363, "PictureBox363")
        Me.PictureBox363.Name = "PictureBox363"
        Me.PictureBox363.TabStop = False
        Me.PictureBox364.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox364, "PictureBox364")
        Me.PictureBox364.Name = "PictureBox364"
        Me.PictureBox364.TabStop = False
        Me.PictureBox365.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox365, "PictureBox365")
        Me.PictureBox365.Name = "PictureBox365"
        Me.PictureBox365.TabStop = False
        Me.PictureBox366.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox366, "PictureBox366")
        Me.PictureBox366.Name = "PictureBox366"
        Me.PictureBox366.TabStop = False
        Me.PictureBox367.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox367, "PictureBox367")
        Me.PictureBox367.Name = "PictureBox367"
        Me.PictureBox367.TabStop = False
        Me.PictureBox368.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox368, "PictureBox368")
        Me.PictureBox368.Name = "PictureBox368"
        Me.PictureBox368.TabStop = False
        Me.PictureBox369.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox369, "PictureBox369")
        Me.PictureBox369.Name = "PictureBox369"
        Me.PictureBox369.TabStop = False
        Me.PictureBox370.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox370, "PictureBox370")
        Me.PictureBox370.Name = "PictureBox370"
    End Sub
End Class
