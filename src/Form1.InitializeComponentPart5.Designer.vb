Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        PictureBox370.TabStop = False
        PictureBox371.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox371, "PictureBox371")
        PictureBox371.Name = "PictureBox371"
        PictureBox371.TabStop = False
        PictureBox372.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox372, "PictureBox372")
        PictureBox372.Name = "PictureBox372"
        PictureBox372.TabStop = False
        PictureBox373.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox373, "PictureBox373")
        PictureBox373.Name = "PictureBox373"
        PictureBox373.TabStop = False
        PictureBox374.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox374, "PictureBox374")
        PictureBox374.Name = "PictureBox374"
        PictureBox374.TabStop = False
        PictureBox375.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox375, "PictureBox375")
        PictureBox375.Name = "PictureBox375"
        PictureBox375.TabStop = False
        PictureBox376.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox376, "PictureBox376")
        PictureBox376.Name = "PictureBox376"
        PictureBox376.TabStop = False
        PictureBox377.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox377, "PictureBox377")
        PictureBox377.Name = "PictureBox377"
        PictureBox377.TabStop = False
        PictureBox378.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox378, "PictureBox378")
        PictureBox378.Name = "PictureBox378"
        PictureBox378.TabStop = False
        PictureBox379.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox379, "PictureBox379")
        PictureBox379.Name = "PictureBox379"
        PictureBox379.TabStop = False
        PictureBox380.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox380, "PictureBox380")
        PictureBox380.Name = "PictureBox380"
        PictureBox380.TabStop = False
        PictureBox381.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox381, "PictureBox381")
        PictureBox381.Name = "PictureBox381"
        PictureBox381.TabStop = False
        PictureBox382.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox382, "PictureBox382")
        PictureBox382.Name = "PictureBox382"
        PictureBox382.TabStop = False
        PictureBox383.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox383, "PictureBox383")
        PictureBox383.Name = "PictureBox383"
        PictureBox383.TabStop = False
        TabPage6.Controls.Add(FlowLayoutPanel6)
        resources.ApplyResources(TabPage6, "TabPage6")
        TabPage6.Name = "TabPage6"
        TabPage6.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel6, "FlowLayoutPanel6")
        FlowLayoutPanel6.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel6.Controls.Add(TabControl2)
        FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        TabControl2.Controls.Add(TabPage7)
        TabControl2.Controls.Add(TabPage8)
        TabControl2.Controls.Add(TabPage9)
        TabControl2.Controls.Add(TabPage10)
        TabControl2.Controls.Add(TabPage11)
        TabControl2.Controls.Add(TabPage12)
        TabControl2.Controls.Add(TabPage13)
        TabControl2.Controls.Add(TabPage14)
        resources.ApplyResources(TabControl2, "TabControl2")
        TabControl2.Name = "TabControl2"
        TabControl2.SelectedIndex = 0
        TabPage7.Controls.Add(FlowLayoutPanel7)
        resources.ApplyResources(TabPage7, "TabPage7")
        TabPage7.Name = "TabPage7"
        TabPage7.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel7, "FlowLayoutPanel7")
        FlowLayoutPanel7.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel7.BorderStyle = BorderStyle.FixedSingle
        FlowLayoutPanel7.Controls.Add(PictureBox384)
        FlowLayoutPanel7.Controls.Add(PictureBox385)
        FlowLayoutPanel7.Controls.Add(PictureBox386)
        FlowLayoutPanel7.Controls.Add(PictureBox387)
        FlowLayoutPanel7.Controls.Add(PictureBox388)
        FlowLayoutPanel7.Controls.Add(PictureBox389)
        FlowLayoutPanel7.Controls.Add(PictureBox390)
        FlowLayoutPanel7.Controls.Add(PictureBox391)
        FlowLayoutPanel7.Controls.Add(PictureBox392)
        FlowLayoutPanel7.Controls.Add(PictureBox393)
        FlowLayoutPanel7.Controls.Add(PictureBox394)
        FlowLayoutPanel7.Controls.Add(PictureBox395)
        FlowLayoutPanel7.Controls.Add(PictureBox396)
        FlowLayoutPanel7.Controls.Add(PictureBox397)
        FlowLayoutPanel7.Controls.Add(PictureBox398)
        FlowLayoutPanel7.Controls.Add(PictureBox399)
        FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        PictureBox384.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox384, "PictureBox384")
        PictureBox384.Name = "PictureBox384"
        PictureBox384.TabStop = False
        PictureBox385.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox385, "PictureBox385")
        PictureBox385.Name = "PictureBox385"
        PictureBox385.TabStop = False
        PictureBox386.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox386, "PictureBox386")
        PictureBox386.Name = "PictureBox386"
        PictureBox386.TabStop = False
        PictureBox387.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox387, "PictureBox387")
        PictureBox387.Name = "PictureBox387"
        PictureBox387.TabStop = False
        PictureBox388.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox388, "PictureBox388")
        PictureBox388.Name = "PictureBox388"
        PictureBox388.TabStop = False
        PictureBox389.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox389, "PictureBox389")
        PictureBox389.Name = "PictureBox389"
        PictureBox389.TabStop = False
        PictureBox390.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox390, "PictureBox390")
        PictureBox390.Name = "PictureBox390"
        PictureBox390.TabStop = False
        PictureBox391.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox391, "PictureBox391")
        PictureBox391.Name = "PictureBox391"
        PictureBox391.TabStop = False
        PictureBox392.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox392, "PictureBox392")
        PictureBox392.Name = "PictureBox392"
        PictureBox392.TabStop = False
        PictureBox393.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox393, "PictureBox393")
        PictureBox393.Name = "PictureBox393"
        PictureBox393.TabStop = False
        PictureBox394.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox394, "PictureBox394")
        PictureBox394.Name = "PictureBox394"
        PictureBox394.TabStop = False
        PictureBox395.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox395, "PictureBox395")
        PictureBox395.Name = "PictureBox395"
        PictureBox395.TabStop = False
        PictureBox396.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox396, "PictureBox396")
        PictureBox396.Name = "PictureBox396"
        PictureBox396.TabStop = False
        PictureBox397.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox397, "PictureBox397")
        PictureBox397.Name = "PictureBox397"
        PictureBox397.TabStop = False
        PictureBox398.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox398, "PictureBox398")
        PictureBox398.Name = "PictureBox398"
        PictureBox398.TabStop = False
        PictureBox399.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox399, "PictureBox399")
        PictureBox399.Name = "PictureBox399"
        PictureBox399.TabStop = False
        TabPage8.Controls.Add(FlowLayoutPanel8)
        resources.ApplyResources(TabPage8, "TabPage8")
        TabPage8.Name = "TabPage8"
        TabPage8.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel8, "FlowLayoutPanel8")
        FlowLayoutPanel8.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel8.BorderStyle = BorderStyle.FixedSingle
        FlowLayoutPanel8.Controls.Add(PictureBox400)
        FlowLayoutPanel8.Controls.Add(PictureBox401)
        FlowLayoutPanel8.Controls.Add(PictureBox402)
        FlowLayoutPanel8.Controls.Add(PictureBox403)
        FlowLayoutPanel8.Controls.Add(PictureBox404)
        FlowLayoutPanel8.Controls.Add(PictureBox405)
        FlowLayoutPanel8.Controls.Add(PictureBox406)
        FlowLayoutPanel8.Controls.Add(PictureBox407)
        FlowLayoutPanel8.Controls.Add(PictureBox408)
        FlowLayoutPanel8.Controls.Add(PictureBox409)
        FlowLayoutPanel8.Controls.Add(PictureBox410)
        FlowLayoutPanel8.Controls.Add(PictureBox411)
        FlowLayoutPanel8.Controls.Add(PictureBox412)
        FlowLayoutPanel8.Controls.Add(PictureBox413)
        FlowLayoutPanel8.Controls.Add(PictureBox414)
        FlowLayoutPanel8.Controls.Add(PictureBox480)
        FlowLayoutPanel8.Controls.Add(PictureBox511)
        FlowLayoutPanel8.Controls.Add(PictureBox415)
        FlowLayoutPanel8.Controls.Add(PictureBox416)
        FlowLayoutPanel8.Controls.Add(PictureBox417)
        FlowLayoutPanel8.Controls.Add(PictureBox418)
        FlowLayoutPanel8.Controls.Add(PictureBox419)
        FlowLayoutPanel8.Controls.Add(PictureBox420)
        FlowLayoutPanel8.Controls.Add(PictureBox421)
        FlowLayoutPanel8.Controls.Add(PictureBox422)
        FlowLayoutPanel8.Controls.Add(PictureBox423)
        FlowLayoutPanel8.Controls.Add(PictureBox424)
        FlowLayoutPanel8.Controls.Add(PictureBox425)
        FlowLayoutPanel8.Controls.Add(PictureBox426)
        FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        PictureBox400.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox400, "PictureBox400")
        PictureBox400.Name = "PictureBox400"
        PictureBox400.TabStop = False
        PictureBox401.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox401, "PictureBox401")
        PictureBox401.Name = "PictureBox401"
        PictureBox401.TabStop = False
        PictureBox402.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox402, "PictureBox402")
        PictureBox402.Name = "PictureBox402"
        PictureBox402.TabStop = False
        PictureBox403.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox403, "PictureBox403")
        PictureBox403.Name = "PictureBox403"
        PictureBox403.TabStop = False
        PictureBox404.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox404, "PictureBox404")
        PictureBox404.Name = "PictureBox404"
        PictureBox404.TabStop = False
        PictureBox405.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox405, "PictureBox405")
        PictureBox405.Name = "PictureBox405"
        PictureBox405.TabStop = False
        PictureBox406.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox406, "PictureBox406")
        PictureBox406.Name = "PictureBox406"
        PictureBox406.TabStop = False
        PictureBox407.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox407, "PictureBox407")
        PictureBox407.Name = "PictureBox407"
        PictureBox407.TabStop = False
        PictureBox408.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox408, "PictureBox408")
        PictureBox408.Name = "PictureBox408"
        PictureBox408.TabStop = False
        PictureBox409.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox409, "PictureBox409")
        PictureBox409.Name = "PictureBox409"
        PictureBox409.TabStop = False
        PictureBox410.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox410, "PictureBox410")
        PictureBox410.Name = "PictureBox410"
        PictureBox410.TabStop = False
        PictureBox411.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox411, "PictureBox411")
        PictureBox411.Name = "PictureBox411"
        PictureBox411.TabStop = False
        PictureBox412.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox412, "PictureBox412")
        PictureBox412.Name = "PictureBox412"
        PictureBox412.TabStop = False
        PictureBox413.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox413, "PictureBox413")
        PictureBox413.Name = "PictureBox413"
        PictureBox413.TabStop = False
        PictureBox414.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox414, "PictureBox414")
        PictureBox414.Name = "PictureBox414"
        PictureBox414.TabStop = False
        PictureBox480.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox480, "PictureBox480")
        PictureBox480.Name = "PictureBox480"
        PictureBox480.TabStop = False
        PictureBox511.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox511, "PictureBox511")
        PictureBox511.Name = "PictureBox511"
        PictureBox511.TabStop = False
        PictureBox415.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox415, "PictureBox415")
        PictureBox415.Name = "PictureBox415"
        PictureBox415.TabStop = False
        PictureBox416.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox416, "PictureBox416")
        PictureBox416.Name = "PictureBox416"
        PictureBox416.TabStop = False
        PictureBox417.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox417, "PictureBox417")
        PictureBox417.Name = "PictureBox417"
        PictureBox417.TabStop = False
        PictureBox418.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox418, "PictureBox418")
        PictureBox418.Name = "PictureBox418"
        PictureBox418.TabStop = False
        PictureBox419.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox419, "PictureBox419")
        PictureBox419.Name = "PictureBox419"
        PictureBox419.TabStop = False
        PictureBox420.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox420, "PictureBox420")
        PictureBox420.Name = "PictureBox420"
        PictureBox420.TabStop = False
        PictureBox421.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox421, "PictureBox421")
        PictureBox421.Name = "PictureBox421"
        PictureBox421.TabStop = False
        PictureBox422.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox422, "PictureBox422")
        PictureBox422.Name = "PictureBox422"
        PictureBox422.TabStop = False
        PictureBox423.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox423, "PictureBox423")
        PictureBox423.Name = "PictureBox423"
        PictureBox423.TabStop = False
        PictureBox424.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox424, "PictureBox424")
        PictureBox424.Name = "PictureBox424"
        PictureBox424.TabStop = False
        PictureBox425.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox425, "PictureBox425")
        PictureBox425.Name = "PictureBox425"
        PictureBox425.TabStop = False
        PictureBox426.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox426, "PictureBox426")
        PictureBox426.Name = "PictureBox426"
        PictureBox426.TabStop = False
        TabPage9.Controls.Add(FlowLayoutPanel9)
        resources.ApplyResources(TabPage9, "TabPage9")
        TabPage9.Name = "TabPage9"
        TabPage9.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel9, "FlowLayoutPanel9")
        FlowLayoutPanel9.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel9.BorderStyle = BorderStyle.FixedSingle
        FlowLayoutPanel9.Controls.Add(PictureBox427)
        FlowLayoutPanel9.Controls.Add(PictureBox428)
        FlowLayoutPanel9.Controls.Add(PictureBox429)
        FlowLayoutPanel9.Controls.Add(PictureBox430)
        FlowLayoutPanel9.Controls.Add(PictureBox431)
        FlowLayoutPanel9.Controls.Add(PictureBox432)
        FlowLayoutPanel9.Controls.Add(PictureBox433)
        FlowLayoutPanel9.Controls.Add(PictureBox434)
        FlowLayoutPanel9.Controls.Add(PictureBox435)
        FlowLayoutPanel9.Controls.Add(PictureBox436)
        FlowLayoutPanel9.Controls.Add(PictureBox437)
        FlowLayoutPanel9.Controls.Add(PictureBox438)
        FlowLayoutPanel9.Controls.Add(PictureBox439)
        FlowLayoutPanel9.Controls.Add(PictureBox440)
        FlowLayoutPanel9.Controls.Add(PictureBox441)
        FlowLayoutPanel9.Name = "FlowLayoutPanel9"
        PictureBox427.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox427, "PictureBox427")
        PictureBox427.Name = "PictureBox427"
        PictureBox427.TabStop = False
        PictureBox428.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox428, "PictureBox428")
        PictureBox428.Name = "PictureBox428"
        PictureBox428.TabStop = False
        PictureBox429.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox429, "PictureBox429")
        PictureBox429.Name = "PictureBox429"
        PictureBox429.TabStop = False
        PictureBox430.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox430, "PictureBox430")
        PictureBox430.Name = "PictureBox430"
        PictureBox430.TabStop = False
        PictureBox431.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox431, "PictureBox431")
        PictureBox431.Name = "PictureBox431"
        PictureBox431.TabStop = False
        PictureBox432.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox432, "PictureBox432")
        PictureBox432.Name = "PictureBox432"
        PictureBox432.TabStop = False
        PictureBox433.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox433, "PictureBox433")
        PictureBox433.Name = "PictureBox433"
        PictureBox433.TabStop = False
        PictureBox434.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox434, "PictureBox434")
        PictureBox434.Name = "PictureBox434"
        PictureBox434.TabStop = False
        PictureBox435.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox435, "PictureBox435")
        PictureBox435.Name = "PictureBox435"
        PictureBox435.TabStop = False
        PictureBox436.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox436, "PictureBox436")
        PictureBox436.Name = "PictureBox436"
        PictureBox436.TabStop = False
        PictureBox437.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox437, "PictureBox437")
        PictureBox437.Name = "PictureBox437"
        PictureBox437.TabStop = False
        PictureBox438.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox438, "PictureBox438")
        PictureBox438.Name = "PictureBox438"
        PictureBox438.TabStop = False
        PictureBox439.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox439, "PictureBox439")
        PictureBox439.Name = "PictureBox439"
        PictureBox439.TabStop = False
        PictureBox440.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox440, "PictureBox440")
        PictureBox440.Name = "PictureBox440"
        PictureBox440.TabStop = False
        PictureBox441.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox441, "PictureBox441")
        PictureBox441.Name = "PictureBox441"
        PictureBox441.TabStop = False
        TabPage10.Controls.Add(FlowLayoutPanel10)
        resources.ApplyResources(TabPage10, "TabPage10")
        TabPage10.Name = "TabPage10"
        TabPage10.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel10, "FlowLayoutPanel10")
        FlowLayoutPanel10.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel10.Controls.Add(PictureBox442)
        FlowLayoutPanel10.Controls.Add(PictureBox443)
        FlowLayoutPanel10.Controls.Add(PictureBox444)
        FlowLayoutPanel10.Controls.Add(PictureBox445)
        FlowLayoutPanel10.Controls.Add(PictureBox446)
        FlowLayoutPanel10.Controls.Add(PictureBox447)
        FlowLayoutPanel10.Controls.Add(PictureBox448)
        FlowLayoutPanel10.Controls.Add(PictureBox449)
        FlowLayoutPanel10.Controls.Add(PictureBox450)
        FlowLayoutPanel10.Controls.Add(PictureBox451)
        FlowLayoutPanel10.Controls.Add(PictureBox452)
        FlowLayoutPanel10.Controls.Add(PictureBox453)
        FlowLayoutPanel10.Controls.Add(PictureBox454)
        FlowLayoutPanel10.Controls.Add(PictureBox455)
        FlowLayoutPanel10.Name = "FlowLayoutPanel10"
        PictureBox442.BackColor = Color.White
        PictureBox442.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox442, "PictureBox442")
        PictureBox442.Name = "PictureBox442"
        PictureBox442.TabStop = False
        PictureBox443.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox443, "PictureBox443")
        PictureBox443.Name = "PictureBox443"
        PictureBox443.TabStop = False
        PictureBox444.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox444, "PictureBox444")
        PictureBox444.Name = "PictureBox444"
        PictureBox444.TabStop = False
        PictureBox445.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox445, "PictureBox445")
        PictureBox445.Name = "PictureBox445"
        PictureBox445.TabStop = False
        PictureBox446.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox446, "PictureBox446")
        PictureBox446.Name = "PictureBox446"
        PictureBox446.TabStop = False
        PictureBox447.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox447, "PictureBox447")
        PictureBox447.Name = "PictureBox447"
        PictureBox447.TabStop = False
        PictureBox448.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox448, "PictureBox448")
        PictureBox448.Name = "PictureBox448"
        PictureBox448.TabStop = False
        PictureBox449.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox449, "PictureBox449")
        PictureBox449.Name = "PictureBox449"
        PictureBox449.TabStop = False
        PictureBox450.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox450, "PictureBox450")
        PictureBox450.Name = "PictureBox450"
        PictureBox450.TabStop = False
        PictureBox451.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox451, "PictureBox451")
        PictureBox451.Name = "PictureBox451"
        PictureBox451.TabStop = False
        PictureBox452.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox452, "PictureBox452")
        PictureBox452.Name = "PictureBox452"
        PictureBox452.TabStop = False
        PictureBox453.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox453, "PictureBox453")
        PictureBox453.Name = "PictureBox453"
        PictureBox453.TabStop = False
        PictureBox454.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox454, "PictureBox454")
        PictureBox454.Name = "PictureBox454"
        PictureBox454.TabStop = False
        PictureBox455.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox455, "PictureBox455")
        PictureBox455.Name = "PictureBox455"
        PictureBox455.TabStop = False
        TabPage11.Controls.Add(FlowLayoutPanel11)
        resources.ApplyResources(TabPage11, "TabPage11")
        TabPage11.Name = "TabPage11"
        TabPage11.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel11, "FlowLayoutPanel11")
        FlowLayoutPanel11.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel11.Controls.Add(PictureBox456)
        FlowLayoutPanel11.Controls.Add(PictureBox457)
        FlowLayoutPanel11.Controls.Add(PictureBox458)
        FlowLayoutPanel11.Controls.Add(PictureBox459)
        FlowLayoutPanel11.Controls.Add(PictureBox460)
        FlowLayoutPanel11.Controls.Add(PictureBox461)
        FlowLayoutPanel11.Controls.Add(PictureBox462)
        FlowLayoutPanel11.Controls.Add(PictureBox463)
        FlowLayoutPanel11.Controls.Add(PictureBox464)
        FlowLayoutPanel11.Controls.Add(PictureBox465)
        FlowLayoutPanel11.Controls.Add(PictureBox505)
        FlowLayoutPanel11.Controls.Add(PictureBox506)
        FlowLayoutPanel11.Controls.Add(PictureBox507)
        FlowLayoutPanel11.Controls.Add(PictureBox490)
        FlowLayoutPanel11.Controls.Add(PictureBox491)
        FlowLayoutPanel11.Controls.Add(PictureBox492)
        FlowLayoutPanel11.Name = "FlowLayoutPanel11"
        PictureBox456.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox456, "PictureBox456")
        PictureBox456.Name = "PictureBox456"
        PictureBox456.TabStop = False
        PictureBox457.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox457, "PictureBox457")
        PictureBox457.Name = "PictureBox457"
        PictureBox457.TabStop = False
        PictureBox458.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox458, "PictureBox458")
        PictureBox458.Name = "PictureBox458"
        PictureBox458.TabStop = False
        PictureBox459.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox459, "PictureBox459")
        PictureBox459.Name = "PictureBox459"
        PictureBox459.TabStop = False
        PictureBox460.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox460, "PictureBox460")
        PictureBox460.Name = "PictureBox460"
        PictureBox460.TabStop = False
        PictureBox461.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox461, "PictureBox461")
        PictureBox461.Name = "PictureBox461"
        PictureBox461.TabStop = False
        PictureBox462.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox462, "PictureBox462")
        PictureBox462.Name = "PictureBox462"
        PictureBox462.TabStop = False
        PictureBox463.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox463, "PictureBox463")
        PictureBox463.Name = "PictureBox463"
        PictureBox463.TabStop = False
        PictureBox464.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox464, "PictureBox464")
        PictureBox464.Name = "PictureBox464"
        PictureBox464.TabStop = False
        PictureBox465.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox465, "PictureBox465")
        PictureBox465.Name = "PictureBox465"
        PictureBox465.TabStop = False
        PictureBox505.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox505, "PictureBox505")
        PictureBox505.Name = "PictureBox505"
        PictureBox505.TabStop = False
        PictureBox506.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox506, "PictureBox506")
        PictureBox506.Name = "PictureBox506"
        PictureBox506.TabStop = False
        PictureBox507.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox507, "PictureBox507")
        PictureBox507.Name = "PictureBox507"
        PictureBox507.TabStop = False
        PictureBox490.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox490, "PictureBox490")
        PictureBox490.Name = "PictureBox490"
        PictureBox490.TabStop = False
        PictureBox491.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox491, "PictureBox491")
        PictureBox491.Name = "PictureBox491"
        PictureBox491.TabStop = False
        PictureBox492.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox492, "PictureBox492")
        PictureBox492.Name = "PictureBox492"
        PictureBox492.TabStop = False
        TabPage12.Controls.Add(FlowLayoutPanel12)
        resources.ApplyResources(TabPage12, "TabPage12")
        TabPage12.Name = "TabPage12"
        TabPage12.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel12, "FlowLayoutPanel12")
        FlowLayoutPanel12.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel12.BorderStyle = BorderStyle.FixedSingle
        FlowLayoutPanel12.Controls.Add(PictureBox466)
        FlowLayoutPanel12.Controls.Add(PictureBox467)
        FlowLayoutPanel12.Controls.Add(PictureBox468)
        FlowLayoutPanel12.Controls.Add(PictureBox469)
        FlowLayoutPanel12.Controls.Add(PictureBox470)
        FlowLayoutPanel12.Controls.Add(PictureBox471)
        FlowLayoutPanel12.Controls.Add(PictureBox472)
        FlowLayoutPanel12.Controls.Add(PictureBox473)
        FlowLayoutPanel12.Controls.Add(PictureBox474)
        FlowLayoutPanel12.Controls.Add(PictureBox475)
        FlowLayoutPanel12.Controls.Add(PictureBox476)
        FlowLayoutPanel12.Controls.Add(PictureBox477)
        FlowLayoutPanel12.Controls.Add(PictureBox478)
        FlowLayoutPanel12.Controls.Add(PictureBox479)
        FlowLayoutPanel12.Name = "FlowLayoutPanel12"
        PictureBox466.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox466, "PictureBox466")
        PictureBox466.Name = "PictureBox466"
        PictureBox466.TabStop = False
        PictureBox467.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox467, "PictureBox467")
        PictureBox467.Name = "PictureBox467"
        PictureBox467.TabStop = False
        PictureBox468.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox468, "PictureBox468")
        PictureBox468.Name = "PictureBox468"
        PictureBox468.TabStop = False
        PictureBox469.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox469, "PictureBox469")
        PictureBox469.Name = "PictureBox469"
        PictureBox469.TabStop = False
        PictureBox470.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox470, "PictureBox470")
        PictureBox470.Name = "PictureBox470"
        PictureBox470.TabStop = False
        PictureBox471.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox471, "PictureBox471")
        PictureBox471.Name = "PictureBox471"
        PictureBox471.TabStop = False
        PictureBox472.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox472, "PictureBox472")
        PictureBox472.Name = "PictureBox472"
        PictureBox472.TabStop = False
        PictureBox473.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox473, "PictureBox473")
        PictureBox473.Name = "PictureBox473"
        PictureBox473.TabStop = False
        PictureBox474.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox474, "PictureBox474")
        PictureBox474.Name = "PictureBox474"
        PictureBox474.TabStop = False
        PictureBox475.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox475, "PictureBox475")
        PictureBox475.Name = "PictureBox475"
        PictureBox475.TabStop = False
        PictureBox476.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox476, "PictureBox476")
        PictureBox476.Name = "PictureBox476"
        PictureBox476.TabStop = False
        PictureBox477.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox477, "PictureBox477")
        PictureBox477.Name = "PictureBox477"
        PictureBox477.TabStop = False
        PictureBox478.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox478, "PictureBox478")
        PictureBox478.Name = "PictureBox478"
        PictureBox478.TabStop = False
        PictureBox479.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox479, "PictureBox479")
        PictureBox479.Name = "PictureBox479"
        PictureBox479.TabStop = False
        TabPage13.Controls.Add(FlowLayoutPanel13)
        resources.ApplyResources(TabPage13, "TabPage13")
        TabPage13.Name = "TabPage13"
        TabPage13.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel13, "FlowLayoutPanel13")
        FlowLayoutPanel13.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel13.BorderStyle = BorderStyle.FixedSingle
        FlowLayoutPanel13.Controls.Add(PictureBox481)
        FlowLayoutPanel13.Controls.Add(PictureBox482)
        FlowLayoutPanel13.Controls.Add(PictureBox483)
        FlowLayoutPanel13.Controls.Add(PictureBox484)
        FlowLayoutPanel13.Controls.Add(PictureBox485)
        FlowLayoutPanel13.Controls.Add(PictureBox486)
        FlowLayoutPanel13.Controls.Add(PictureBox487)
        FlowLayoutPanel13.Controls.Add(PictureBox488)
        FlowLayoutPanel13.Controls.Add(PictureBox489)
        FlowLayoutPanel13.Controls.Add(PictureBox493)
        FlowLayoutPanel13.Controls.Add(PictureBox494)
        FlowLayoutPanel13.Controls.Add(PictureBox495)
        FlowLayoutPanel13.Controls.Add(PictureBox496)
        FlowLayoutPanel13.Controls.Add(PictureBox497)
        FlowLayoutPanel13.Controls.Add(PictureBox498)
        FlowLayoutPanel13.Controls.Add(PictureBox499)
        FlowLayoutPanel13.Controls.Add(PictureBox500)
        FlowLayoutPanel13.Controls.Add(PictureBox501)
        FlowLayoutPanel13.Controls.Add(PictureBox502)
        FlowLayoutPanel13.Controls.Add(PictureBox503)
        FlowLayoutPanel13.Controls.Add(PictureBox504)
        FlowLayoutPanel13.Controls.Add(PictureBox508)
        FlowLayoutPanel13.Controls.Add(PictureBox509)
        FlowLayoutPanel13.Controls.Add(PictureBox510)
        FlowLayoutPanel13.Name = "FlowLayoutPanel13"
        PictureBox481.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox481, "PictureBox481")
        PictureBox481.Name = "PictureBox481"
        PictureBox481.TabStop = False
        PictureBox482.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox482, "PictureBox482")
        PictureBox482.Name = "PictureBox482"
        PictureBox482.TabStop = False
        PictureBox483.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox483, "PictureBox483")
        PictureBox483.Name = "PictureBox483"
        PictureBox483.TabStop = False
        PictureBox484.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox484, "PictureBox484")
        PictureBox484.Name = "PictureBox484"
        PictureBox484.TabStop = False
        PictureBox485.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox485, "PictureBox485")
        PictureBox485.Name = "PictureBox485"
        PictureBox485.TabStop = False
        PictureBox486.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox486, "PictureBox486")
        PictureBox486.Name = "PictureBox486"
        PictureBox486.TabStop = False
        PictureBox487.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox487, "PictureBox487")
        PictureBox487.Name = "PictureBox487"
        PictureBox487.TabStop = False
        PictureBox488.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox488, "PictureBox488")
        PictureBox488.Name = "PictureBox488"
        PictureBox488.TabStop = False
        PictureBox489.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox489, "PictureBox489")
        PictureBox489.Name = "PictureBox489"
        PictureBox489.TabStop = False
        PictureBox493.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox493, "PictureBox493")
        PictureBox493.Name = "PictureBox493"
        PictureBox493.TabStop = False
        PictureBox494.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox494, "PictureBox494")
        PictureBox494.Name = "PictureBox494"
        PictureBox494.TabStop = False
        PictureBox495.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox495, "PictureBox495")
        PictureBox495.Name = "PictureBox495"
        PictureBox495.TabStop = False
        PictureBox496.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox496, "PictureBox496")
        PictureBox496.Name = "PictureBox496"
        PictureBox496.TabStop = False
        PictureBox497.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox497, "PictureBox497")
        PictureBox497.Name = "PictureBox497"
        PictureBox497.TabStop = False
        PictureBox498.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox498, "PictureBox498")
        PictureBox498.Name = "PictureBox498"
        PictureBox498.TabStop = False
        PictureBox499.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox499, "PictureBox499")
        PictureBox499.Name = "PictureBox499"
        PictureBox499.TabStop = False
        PictureBox500.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox500, "PictureBox500")
        PictureBox500.Name = "PictureBox500"
        PictureBox500.TabStop = False
        PictureBox501.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox501, "PictureBox501")
        PictureBox501.Name = "PictureBox501"
        PictureBox501.TabStop = False
        PictureBox502.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox502, "PictureBox502")
        PictureBox502.Name = "PictureBox502"
        PictureBox502.TabStop = False
        PictureBox503.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox503, "PictureBox503")
        PictureBox503.Name = "PictureBox503"
        PictureBox503.TabStop = False
        PictureBox504.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox504, "PictureBox504")
        PictureBox504.Name = "PictureBox504"
        PictureBox504.TabStop = False
        PictureBox508.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox508, "PictureBox508")
        PictureBox508.Name = "PictureBox508"
        PictureBox508.TabStop = False
        PictureBox509.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox509, "PictureBox509")
        PictureBox509.Name = "PictureBox509"
        PictureBox509.TabStop = False
        PictureBox510.Cursor = Cursors.Hand
        resources.ApplyResources(PictureBox510, "PictureBox510")
        PictureBox510.Name = "PictureBox510"
        PictureBox510.TabStop = False
        TabPage14.Controls.Add(FlowLayoutPanel14)
        resources.ApplyResources(TabPage14, "TabPage14")
        TabPage14.Name = "TabPage14"
        TabPage14.UseVisualStyleBackColor = True
        resources.ApplyResources(FlowLayoutPanel14, "FlowLayoutPanel14")
        FlowLayoutPanel14.BackColor = SystemColors.ButtonShadow
        FlowLayoutPanel14.Controls.Add(PictureBox512)
    End Sub

End Class
