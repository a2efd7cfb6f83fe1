Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: Der folgende Prozess ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        CType(Me.PictureBox238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox277, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.PictureBox279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox383, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        CType(Me.PictureBox384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox399, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        CType(Me.PictureBox400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox426, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.FlowLayoutPanel9.SuspendLayout()
        CType(Me.PictureBox427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox437, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox440, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox441, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.FlowLayoutPanel10.SuspendLayout()
        CType(Me.PictureBox442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox455, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.FlowLayoutPanel11.SuspendLayout()
        CType(Me.PictureBox456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox492, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.FlowLayoutPanel12.SuspendLayout()
        CType(Me.PictureBox466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox479, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        Me.FlowLayoutPanel13.SuspendLayout()
        CType(Me.PictureBox481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox510, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.FlowLayoutPanel14.SuspendLayout()
        CType(Me.PictureBox512, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox544, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox553, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel15.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip2
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        'ToolStripMenuItem4
        '
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'ToolStripMenuItem5
        '
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'ToolStripMenuItem6
        '
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MaskedTextBox1
        '
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'RichTextBox2
        '
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.Name = "RichTextBox2"
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.RichTextBox3, "RichTextBox3")
        Me.RichTextBox3.Name = "RichTextBox3"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem7})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ToolStripMenuItem1
        '
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'ToolStripMenuItem2
        '
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'ToolStripMenuItem3
        '
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'ToolStripMenuItem7
        '
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'FlowLayoutPanel1
        '
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox4)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox5)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox6)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox7)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox8)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox9)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox10)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox11)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox12)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox13)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox14)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox15)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox16)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox17)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox18)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox19)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox20)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox21)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox22)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox23)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox24)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox25)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox26)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox27)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox28)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox29)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox30)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox31)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox32)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox33)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox34)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox35)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox36)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox37)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox38)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox39)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox40)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox41)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox42)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox43)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox44)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox45)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox46)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox47)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox48)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox49)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox50)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox51)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox52)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox53)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox54)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox55)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox56)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox57)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox58)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox59)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox60)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox61)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox62)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox63)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox64)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox65)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox66)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox67)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox68)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox69)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox70)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox71)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox72)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox73)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox74)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox75)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox76)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox77)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox78)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox79)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox80)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox81)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox82)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox83)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox84)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox85)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox86)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox547)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox548)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox90)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox89)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox87)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox88)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox92)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox91)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox93)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox94)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox95)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox96)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox97)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox104)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox105)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox162)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox98)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox549)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox551)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox102)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox550)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox99)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox552)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox100)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox103)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox101)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox107)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureBox106)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox25, "PictureBox25")
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox26, "PictureBox26")
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox27, "PictureBox27")
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox28, "PictureBox28")
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox29, "PictureBox29")
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox30, "PictureBox30")
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox31, "PictureBox31")
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox32, "PictureBox32")
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox33, "PictureBox33")
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox34, "PictureBox34")
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox35, "PictureBox35")
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox36, "PictureBox36")
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox37, "PictureBox37")
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox38, "PictureBox38")
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox39, "PictureBox39")
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox40, "PictureBox40")
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox41, "PictureBox41")
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox42, "PictureBox42")
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox43, "PictureBox43")
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox44, "PictureBox44")
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox45, "PictureBox45")
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox46, "PictureBox46")
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox47, "PictureBox47")
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox48, "PictureBox48")
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox49, "PictureBox49")
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox50, "PictureBox50")
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox51, "PictureBox51")
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox52, "PictureBox52")
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox53, "PictureBox53")
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox54, "PictureBox54")
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox55, "PictureBox55")
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox56, "PictureBox56")
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox57, "PictureBox57")
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox58, "PictureBox58")
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox59, "PictureBox59")
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox60, "PictureBox60")
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox61, "PictureBox61")
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox62, "PictureBox62")
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox63, "PictureBox63")
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox64, "PictureBox64")
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.TabStop = False
    End Sub

End Class
