<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        RichTextBox1 = New RichTextBox()
        ContextMenuStrip2 = New ContextMenuStrip(components)
        ToolStripMenuItem4 = New ToolStripMenuItem()
        ToolStripMenuItem5 = New ToolStripMenuItem()
        ToolStripMenuItem6 = New ToolStripMenuItem()
        Button1 = New Button()
        OpenFileDialog1 = New OpenFileDialog()
        Button2 = New Button()
        Button3 = New Button()
        Button4 = New Button()
        MaskedTextBox1 = New MaskedTextBox()
        RichTextBox2 = New RichTextBox()
        Button5 = New Button()
        TextBox1 = New TextBox()
        RichTextBox3 = New RichTextBox()
        ContextMenuStrip1 = New ContextMenuStrip(components)
        ToolStripMenuItem1 = New ToolStripMenuItem()
        ToolStripMenuItem2 = New ToolStripMenuItem()
        ToolStripMenuItem3 = New ToolStripMenuItem()
        ToolStripMenuItem7 = New ToolStripMenuItem()
        Button6 = New Button()
        Button7 = New Button()
        PictureBox1 = New PictureBox()
        FlowLayoutPanel1 = New FlowLayoutPanel()
        PictureBox2 = New PictureBox()
        PictureBox3 = New PictureBox()
        PictureBox4 = New PictureBox()
        PictureBox5 = New PictureBox()
        PictureBox6 = New PictureBox()
        PictureBox7 = New PictureBox()
        PictureBox8 = New PictureBox()
        PictureBox9 = New PictureBox()
        PictureBox10 = New PictureBox()
        PictureBox11 = New PictureBox()
        PictureBox12 = New PictureBox()
        PictureBox13 = New PictureBox()
        PictureBox14 = New PictureBox()
        PictureBox15 = New PictureBox()
        PictureBox16 = New PictureBox()
        PictureBox17 = New PictureBox()
        PictureBox18 = New PictureBox()
        PictureBox19 = New PictureBox()
        PictureBox20 = New PictureBox()
        PictureBox21 = New PictureBox()
        PictureBox22 = New PictureBox()
        PictureBox23 = New PictureBox()
        PictureBox24 = New PictureBox()
        PictureBox25 = New PictureBox()
        PictureBox26 = New PictureBox()
        PictureBox27 = New PictureBox()
        PictureBox28 = New PictureBox()
        PictureBox29 = New PictureBox()
        PictureBox30 = New PictureBox()
        PictureBox31 = New PictureBox()
        PictureBox32 = New PictureBox()
        PictureBox33 = New PictureBox()
        PictureBox34 = New PictureBox()
        PictureBox35 = New PictureBox()
        PictureBox36 = New PictureBox()
        PictureBox37 = New PictureBox()
        PictureBox38 = New PictureBox()
        PictureBox39 = New PictureBox()
        PictureBox40 = New PictureBox()
        PictureBox41 = New PictureBox()
        PictureBox42 = New PictureBox()
        PictureBox43 = New PictureBox()
        PictureBox44 = New PictureBox()
        PictureBox45 = New PictureBox()
        PictureBox46 = New PictureBox()
        PictureBox47 = New PictureBox()
        PictureBox48 = New PictureBox()
        PictureBox49 = New PictureBox()
        PictureBox50 = New PictureBox()
        PictureBox51 = New PictureBox()
        PictureBox52 = New PictureBox()
        PictureBox53 = New PictureBox()
        PictureBox54 = New PictureBox()
        PictureBox55 = New PictureBox()
        PictureBox56 = New PictureBox()
        PictureBox57 = New PictureBox()
        PictureBox58 = New PictureBox()
        PictureBox59 = New PictureBox()
        PictureBox60 = New PictureBox()
        PictureBox61 = New PictureBox()
        PictureBox62 = New PictureBox()
        PictureBox63 = New PictureBox()
        PictureBox64 = New PictureBox()
        PictureBox65 = New PictureBox()
        PictureBox66 = New PictureBox()
        PictureBox67 = New PictureBox()
        PictureBox68 = New PictureBox()
        PictureBox69 = New PictureBox()
        PictureBox70 = New PictureBox()
        PictureBox71 = New PictureBox()
        PictureBox72 = New PictureBox()
        PictureBox73 = New PictureBox()
        PictureBox74 = New PictureBox()
        PictureBox75 = New PictureBox()
        PictureBox76 = New PictureBox()
        PictureBox77 = New PictureBox()
        PictureBox78 = New PictureBox()
        PictureBox79 = New PictureBox()
        PictureBox80 = New PictureBox()
        PictureBox81 = New PictureBox()
        PictureBox82 = New PictureBox()
        PictureBox83 = New PictureBox()
        PictureBox84 = New PictureBox()
        PictureBox85 = New PictureBox()
        PictureBox86 = New PictureBox()
        PictureBox547 = New PictureBox()
        PictureBox548 = New PictureBox()
        PictureBox90 = New PictureBox()
        PictureBox89 = New PictureBox()
        PictureBox87 = New PictureBox()
        PictureBox88 = New PictureBox()
        PictureBox92 = New PictureBox()
        PictureBox91 = New PictureBox()
        PictureBox93 = New PictureBox()
        PictureBox94 = New PictureBox()
        PictureBox95 = New PictureBox()
        PictureBox96 = New PictureBox()
        PictureBox97 = New PictureBox()
        PictureBox104 = New PictureBox()
        PictureBox105 = New PictureBox()
        PictureBox162 = New PictureBox()
        PictureBox98 = New PictureBox()
        PictureBox549 = New PictureBox()
        PictureBox551 = New PictureBox()
        PictureBox102 = New PictureBox()
        PictureBox550 = New PictureBox()
        PictureBox99 = New PictureBox()
        PictureBox552 = New PictureBox()
        PictureBox100 = New PictureBox()
        PictureBox103 = New PictureBox()
        PictureBox101 = New PictureBox()
        PictureBox107 = New PictureBox()
        PictureBox106 = New PictureBox()
        TabControl1 = New TabControl()
        TabPage1 = New TabPage()
        TabPage2 = New TabPage()
        FlowLayoutPanel2 = New FlowLayoutPanel()
        PictureBox108 = New PictureBox()
        PictureBox109 = New PictureBox()
        PictureBox110 = New PictureBox()
        PictureBox111 = New PictureBox()
        PictureBox112 = New PictureBox()
        PictureBox113 = New PictureBox()
        PictureBox114 = New PictureBox()
        PictureBox115 = New PictureBox()
        PictureBox116 = New PictureBox()
        PictureBox117 = New PictureBox()
        PictureBox118 = New PictureBox()
        PictureBox119 = New PictureBox()
        PictureBox120 = New PictureBox()
        PictureBox121 = New PictureBox()
        PictureBox122 = New PictureBox()
        PictureBox123 = New PictureBox()
        PictureBox124 = New PictureBox()
        PictureBox125 = New PictureBox()
        PictureBox126 = New PictureBox()
        PictureBox127 = New PictureBox()
        PictureBox128 = New PictureBox()
        PictureBox129 = New PictureBox()
        PictureBox130 = New PictureBox()
        PictureBox131 = New PictureBox()
        PictureBox132 = New PictureBox()
        PictureBox133 = New PictureBox()
        PictureBox134 = New PictureBox()
        PictureBox135 = New PictureBox()
        PictureBox136 = New PictureBox()
        PictureBox137 = New PictureBox()
        PictureBox138 = New PictureBox()
        PictureBox139 = New PictureBox()
        PictureBox140 = New PictureBox()
        PictureBox278 = New PictureBox()
        TabPage3 = New TabPage()
        FlowLayoutPanel3 = New FlowLayoutPanel()
        PictureBox141 = New PictureBox()
        PictureBox142 = New PictureBox()
        PictureBox143 = New PictureBox()
        PictureBox144 = New PictureBox()
        PictureBox145 = New PictureBox()
        PictureBox146 = New PictureBox()
        PictureBox147 = New PictureBox()
        PictureBox148 = New PictureBox()
        PictureBox149 = New PictureBox()
        PictureBox150 = New PictureBox()
        PictureBox151 = New PictureBox()
        PictureBox152 = New PictureBox()
        PictureBox153 = New PictureBox()
        PictureBox154 = New PictureBox()
        PictureBox155 = New PictureBox()
        PictureBox156 = New PictureBox()
        PictureBox157 = New PictureBox()
        PictureBox158 = New PictureBox()
        PictureBox159 = New PictureBox()
        PictureBox160 = New PictureBox()
        PictureBox161 = New PictureBox()
        TabPage4 = New TabPage()
        FlowLayoutPanel4 = New FlowLayoutPanel()
        PictureBox163 = New PictureBox()
        PictureBox164 = New PictureBox()
        PictureBox165 = New PictureBox()
        PictureBox166 = New PictureBox()
        PictureBox167 = New PictureBox()
        PictureBox168 = New PictureBox()
        PictureBox169 = New PictureBox()
        PictureBox170 = New PictureBox()
        PictureBox171 = New PictureBox()
        PictureBox172 = New PictureBox()
        PictureBox173 = New PictureBox()
        PictureBox174 = New PictureBox()
        PictureBox175 = New PictureBox()
        PictureBox176 = New PictureBox()
        PictureBox177 = New PictureBox()
        PictureBox178 = New PictureBox()
        PictureBox179 = New PictureBox()
        PictureBox180 = New PictureBox()
        PictureBox181 = New PictureBox()
        PictureBox182 = New PictureBox()
        PictureBox183 = New PictureBox()
        PictureBox184 = New PictureBox()
        PictureBox185 = New PictureBox()
        PictureBox186 = New PictureBox()
        PictureBox187 = New PictureBox()
        PictureBox188 = New PictureBox()
        PictureBox189 = New PictureBox()
        PictureBox190 = New PictureBox()
        PictureBox191 = New PictureBox()
        PictureBox192 = New PictureBox()
        PictureBox193 = New PictureBox()
        PictureBox194 = New PictureBox()
        PictureBox195 = New PictureBox()
        PictureBox196 = New PictureBox()
        PictureBox197 = New PictureBox()
        PictureBox198 = New PictureBox()
        PictureBox199 = New PictureBox()
        PictureBox200 = New PictureBox()
        PictureBox201 = New PictureBox()
        PictureBox202 = New PictureBox()
        PictureBox203 = New PictureBox()
        PictureBox204 = New PictureBox()
        PictureBox205 = New PictureBox()
        PictureBox206 = New PictureBox()
        PictureBox207 = New PictureBox()
        PictureBox208 = New PictureBox()
        PictureBox209 = New PictureBox()
        PictureBox210 = New PictureBox()
        PictureBox211 = New PictureBox()
        PictureBox212 = New PictureBox()
        PictureBox213 = New PictureBox()
        PictureBox214 = New PictureBox()
        PictureBox215 = New PictureBox()
        PictureBox216 = New PictureBox()
        PictureBox217 = New PictureBox()
        PictureBox218 = New PictureBox()
        PictureBox219 = New PictureBox()
        PictureBox220 = New PictureBox()
        PictureBox221 = New PictureBox()
        PictureBox222 = New PictureBox()
        PictureBox223 = New PictureBox()
        PictureBox224 = New PictureBox()
        PictureBox225 = New PictureBox()
        PictureBox226 = New PictureBox()
        PictureBox227 = New PictureBox()
        PictureBox228 = New PictureBox()
        PictureBox229 = New PictureBox()
        PictureBox230 = New PictureBox()
        PictureBox231 = New PictureBox()
        PictureBox232 = New PictureBox()
        PictureBox233 = New PictureBox()
        PictureBox234 = New PictureBox()
        PictureBox235 = New PictureBox()
        PictureBox236 = New PictureBox()
        PictureBox237 = New PictureBox()
        PictureBox238 = New PictureBox()
        PictureBox239 = New PictureBox()
        PictureBox240 = New PictureBox()
        PictureBox241 = New PictureBox()
        PictureBox242 = New PictureBox()
        PictureBox243 = New PictureBox()
        PictureBox244 = New PictureBox()
        PictureBox245 = New PictureBox()
        PictureBox246 = New PictureBox()
        PictureBox247 = New PictureBox()
        PictureBox248 = New PictureBox()
        PictureBox249 = New PictureBox()
        PictureBox250 = New PictureBox()
        PictureBox251 = New PictureBox()
        PictureBox252 = New PictureBox()
        PictureBox253 = New PictureBox()
        PictureBox254 = New PictureBox()
        PictureBox255 = New PictureBox()
        PictureBox256 = New PictureBox()
        PictureBox257 = New PictureBox()
        PictureBox258 = New PictureBox()
        PictureBox259 = New PictureBox()
        PictureBox260 = New PictureBox()
        PictureBox261 = New PictureBox()
        PictureBox262 = New PictureBox()
        PictureBox263 = New PictureBox()
        PictureBox264 = New PictureBox()
        PictureBox265 = New PictureBox()
        PictureBox266 = New PictureBox()
        PictureBox267 = New PictureBox()
        PictureBox268 = New PictureBox()
        PictureBox269 = New PictureBox()
        PictureBox270 = New PictureBox()
        PictureBox271 = New PictureBox()
        PictureBox272 = New PictureBox()
        PictureBox273 = New PictureBox()
        PictureBox274 = New PictureBox()
        PictureBox275 = New PictureBox()
        PictureBox276 = New PictureBox()
        PictureBox277 = New PictureBox()
        TabPage5 = New TabPage()
        FlowLayoutPanel5 = New FlowLayoutPanel()
        PictureBox279 = New PictureBox()
        PictureBox280 = New PictureBox()
        PictureBox281 = New PictureBox()
        PictureBox282 = New PictureBox()
        PictureBox283 = New PictureBox()
        PictureBox284 = New PictureBox()
        PictureBox285 = New PictureBox()
        PictureBox286 = New PictureBox()
        PictureBox287 = New PictureBox()
        PictureBox288 = New PictureBox()
        PictureBox289 = New PictureBox()
        PictureBox290 = New PictureBox()
        PictureBox291 = New PictureBox()
        PictureBox292 = New PictureBox()
        PictureBox293 = New PictureBox()
        PictureBox294 = New PictureBox()
        PictureBox295 = New PictureBox()
        PictureBox296 = New PictureBox()
        PictureBox297 = New PictureBox()
        PictureBox298 = New PictureBox()
        PictureBox299 = New PictureBox()
        PictureBox300 = New PictureBox()
        PictureBox301 = New PictureBox()
        PictureBox302 = New PictureBox()
        PictureBox303 = New PictureBox()
        PictureBox304 = New PictureBox()
        PictureBox305 = New PictureBox()
        PictureBox306 = New PictureBox()
        PictureBox307 = New PictureBox()
        PictureBox308 = New PictureBox()
        PictureBox309 = New PictureBox()
        PictureBox310 = New PictureBox()
        PictureBox311 = New PictureBox()
        PictureBox312 = New PictureBox()
        PictureBox313 = New PictureBox()
        PictureBox314 = New PictureBox()
        PictureBox315 = New PictureBox()
        PictureBox316 = New PictureBox()
        PictureBox317 = New PictureBox()
        PictureBox318 = New PictureBox()
        PictureBox319 = New PictureBox()
        PictureBox320 = New PictureBox()
        PictureBox321 = New PictureBox()
        PictureBox322 = New PictureBox()
        PictureBox323 = New PictureBox()
        PictureBox324 = New PictureBox()
        PictureBox325 = New PictureBox()
        PictureBox326 = New PictureBox()
        PictureBox327 = New PictureBox()
        PictureBox328 = New PictureBox()
        PictureBox329 = New PictureBox()
        PictureBox330 = New PictureBox()
        PictureBox331 = New PictureBox()
        PictureBox332 = New PictureBox()
        PictureBox333 = New PictureBox()
        PictureBox334 = New PictureBox()
        PictureBox335 = New PictureBox()
        PictureBox336 = New PictureBox()
        PictureBox337 = New PictureBox()
        PictureBox338 = New PictureBox()
        PictureBox339 = New PictureBox()
        PictureBox340 = New PictureBox()
        PictureBox341 = New PictureBox()
        PictureBox342 = New PictureBox()
        PictureBox343 = New PictureBox()
        PictureBox344 = New PictureBox()
        PictureBox345 = New PictureBox()
        PictureBox346 = New PictureBox()
        PictureBox347 = New PictureBox()
        PictureBox348 = New PictureBox()
        PictureBox349 = New PictureBox()
        PictureBox350 = New PictureBox()
        PictureBox351 = New PictureBox()
        PictureBox352 = New PictureBox()
        PictureBox353 = New PictureBox()
        PictureBox354 = New PictureBox()
        PictureBox355 = New PictureBox()
        PictureBox356 = New PictureBox()
        PictureBox357 = New PictureBox()
        PictureBox358 = New PictureBox()
        PictureBox359 = New PictureBox()
        PictureBox360 = New PictureBox()
        PictureBox361 = New PictureBox()
        PictureBox362 = New PictureBox()
        PictureBox363 = New PictureBox()
        PictureBox364 = New PictureBox()
        PictureBox365 = New PictureBox()
        PictureBox366 = New PictureBox()
        PictureBox367 = New PictureBox()
        PictureBox368 = New PictureBox()
        PictureBox369 = New PictureBox()
        PictureBox370 = New PictureBox()
        PictureBox371 = New PictureBox()
        PictureBox372 = New PictureBox()
        PictureBox373 = New PictureBox()
        PictureBox374 = New PictureBox()
        PictureBox375 = New PictureBox()
        PictureBox376 = New PictureBox()
        PictureBox377 = New PictureBox()
        PictureBox378 = New PictureBox()
        PictureBox379 = New PictureBox()
        PictureBox380 = New PictureBox()
        PictureBox381 = New PictureBox()
        PictureBox382 = New PictureBox()
        PictureBox383 = New PictureBox()
        TabPage6 = New TabPage()
        FlowLayoutPanel6 = New FlowLayoutPanel()
        TabControl2 = New TabControl()
        TabPage7 = New TabPage()
        FlowLayoutPanel7 = New FlowLayoutPanel()
        PictureBox384 = New PictureBox()
        PictureBox385 = New PictureBox()
        PictureBox386 = New PictureBox()
        PictureBox387 = New PictureBox()
        PictureBox388 = New PictureBox()
        PictureBox389 = New PictureBox()
        PictureBox390 = New PictureBox()
        PictureBox391 = New PictureBox()
        PictureBox392 = New PictureBox()
        PictureBox393 = New PictureBox()
        PictureBox394 = New PictureBox()
        PictureBox395 = New PictureBox()
        PictureBox396 = New PictureBox()
        PictureBox397 = New PictureBox()
        PictureBox398 = New PictureBox()
        PictureBox399 = New PictureBox()
        TabPage8 = New TabPage()
        FlowLayoutPanel8 = New FlowLayoutPanel()
        PictureBox400 = New PictureBox()
        PictureBox401 = New PictureBox()
        PictureBox402 = New PictureBox()
        PictureBox403 = New PictureBox()
        PictureBox404 = New PictureBox()
        PictureBox405 = New PictureBox()
        PictureBox406 = New PictureBox()
        PictureBox407 = New PictureBox()
        PictureBox408 = New PictureBox()
        PictureBox409 = New PictureBox()
        PictureBox410 = New PictureBox()
        PictureBox411 = New PictureBox()
        PictureBox412 = New PictureBox()
        PictureBox413 = New PictureBox()
        PictureBox414 = New PictureBox()
        PictureBox480 = New PictureBox()
        PictureBox511 = New PictureBox()
        PictureBox415 = New PictureBox()
        PictureBox416 = New PictureBox()
        PictureBox417 = New PictureBox()
        PictureBox418 = New PictureBox()
        PictureBox419 = New PictureBox()
        PictureBox420 = New PictureBox()
        PictureBox421 = New PictureBox()
        PictureBox422 = New PictureBox()
        PictureBox423 = New PictureBox()
        PictureBox424 = New PictureBox()
        PictureBox425 = New PictureBox()
        PictureBox426 = New PictureBox()
        TabPage9 = New TabPage()
        FlowLayoutPanel9 = New FlowLayoutPanel()
        PictureBox427 = New PictureBox()
        PictureBox428 = New PictureBox()
        PictureBox429 = New PictureBox()
        PictureBox430 = New PictureBox()
        PictureBox431 = New PictureBox()
        PictureBox432 = New PictureBox()
        PictureBox433 = New PictureBox()
        PictureBox434 = New PictureBox()
        PictureBox435 = New PictureBox()
        PictureBox436 = New PictureBox()
        PictureBox437 = New PictureBox()
        PictureBox438 = New PictureBox()
        PictureBox439 = New PictureBox()
        PictureBox440 = New PictureBox()
        PictureBox441 = New PictureBox()
        TabPage10 = New TabPage()
        FlowLayoutPanel10 = New FlowLayoutPanel()
        PictureBox442 = New PictureBox()
        PictureBox443 = New PictureBox()
        PictureBox444 = New PictureBox()
        PictureBox445 = New PictureBox()
        PictureBox446 = New PictureBox()
        PictureBox447 = New PictureBox()
        PictureBox448 = New PictureBox()
        PictureBox449 = New PictureBox()
        PictureBox450 = New PictureBox()
        PictureBox451 = New PictureBox()
        PictureBox452 = New PictureBox()
        PictureBox453 = New PictureBox()
        PictureBox454 = New PictureBox()
        PictureBox455 = New PictureBox()
        TabPage11 = New TabPage()
        FlowLayoutPanel11 = New FlowLayoutPanel()
        PictureBox456 = New PictureBox()
        PictureBox457 = New PictureBox()
        PictureBox458 = New PictureBox()
        PictureBox459 = New PictureBox()
        PictureBox460 = New PictureBox()
        PictureBox461 = New PictureBox()
        PictureBox462 = New PictureBox()
        PictureBox463 = New PictureBox()
        PictureBox464 = New PictureBox()
        PictureBox465 = New PictureBox()
        PictureBox505 = New PictureBox()
        PictureBox506 = New PictureBox()
        PictureBox507 = New PictureBox()
        PictureBox490 = New PictureBox()
        PictureBox491 = New PictureBox()
        PictureBox492 = New PictureBox()
        TabPage12 = New TabPage()
        FlowLayoutPanel12 = New FlowLayoutPanel()
        PictureBox466 = New PictureBox()
        PictureBox467 = New PictureBox()
        PictureBox468 = New PictureBox()
        PictureBox469 = New PictureBox()
        PictureBox470 = New PictureBox()
        PictureBox471 = New PictureBox()
        PictureBox472 = New PictureBox()
        PictureBox473 = New PictureBox()
        PictureBox474 = New PictureBox()
        PictureBox475 = New PictureBox()
        PictureBox476 = New PictureBox()
        PictureBox477 = New PictureBox()
        PictureBox478 = New PictureBox()
        PictureBox479 = New PictureBox()
        TabPage13 = New TabPage()
        FlowLayoutPanel13 = New FlowLayoutPanel()
        PictureBox481 = New PictureBox()
        PictureBox482 = New PictureBox()
        PictureBox483 = New PictureBox()
        PictureBox484 = New PictureBox()
        PictureBox485 = New PictureBox()
        PictureBox486 = New PictureBox()
        PictureBox487 = New PictureBox()
        PictureBox488 = New PictureBox()
        PictureBox489 = New PictureBox()
        PictureBox493 = New PictureBox()
        PictureBox494 = New PictureBox()
        PictureBox495 = New PictureBox()
        PictureBox496 = New PictureBox()
        PictureBox497 = New PictureBox()
        PictureBox498 = New PictureBox()
        PictureBox499 = New PictureBox()
        PictureBox500 = New PictureBox()
        PictureBox501 = New PictureBox()
        PictureBox502 = New PictureBox()
        PictureBox503 = New PictureBox()
        PictureBox504 = New PictureBox()
        PictureBox508 = New PictureBox()
        PictureBox509 = New PictureBox()
        PictureBox510 = New PictureBox()
        TabPage14 = New TabPage()
        FlowLayoutPanel14 = New FlowLayoutPanel()
        PictureBox512 = New PictureBox()
        PictureBox513 = New PictureBox()
        PictureBox514 = New PictureBox()
        PictureBox515 = New PictureBox()
        PictureBox516 = New PictureBox()
        PictureBox517 = New PictureBox()
        PictureBox518 = New PictureBox()
        PictureBox519 = New PictureBox()
        PictureBox520 = New PictureBox()
        PictureBox521 = New PictureBox()
        PictureBox522 = New PictureBox()
        PictureBox523 = New PictureBox()
        PictureBox524 = New PictureBox()
        PictureBox525 = New PictureBox()
        PictureBox526 = New PictureBox()
        PictureBox527 = New PictureBox()
        PictureBox528 = New PictureBox()
        PictureBox529 = New PictureBox()
        PictureBox530 = New PictureBox()
        PictureBox531 = New PictureBox()
        PictureBox532 = New PictureBox()
        PictureBox533 = New PictureBox()
        PictureBox534 = New PictureBox()
        PictureBox535 = New PictureBox()
        PictureBox536 = New PictureBox()
        PictureBox537 = New PictureBox()
        PictureBox538 = New PictureBox()
        PictureBox539 = New PictureBox()
        PictureBox540 = New PictureBox()
        PictureBox541 = New PictureBox()
        PictureBox542 = New PictureBox()
        PictureBox543 = New PictureBox()
        PictureBox544 = New PictureBox()
        PictureBox545 = New PictureBox()
        PictureBox546 = New PictureBox()
        Button8 = New Button()
        ProgressBar1 = New ProgressBar()
        GennaioListbox1 = New ListBox()
        FebbraioListBox1 = New ListBox()
        MarzoListBox1 = New ListBox()
        AprileListBox1 = New ListBox()
        MaggioListBox1 = New ListBox()
        GiugnoListBox1 = New ListBox()
        LuglioListBox1 = New ListBox()
        AgostoListBox1 = New ListBox()
        SettembreListBox1 = New ListBox()
        OttobreListBox1 = New ListBox()
        NovembreListBox1 = New ListBox()
        DicembreListBox1 = New ListBox()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        TextBox2 = New TextBox()
        PictureBox553 = New PictureBox()
        TextBox3 = New TextBox()
        Button9 = New Button()
        OpenFileDialog2 = New OpenFileDialog()
        Label5 = New Label()
        Label6 = New Label()
        TextBox4 = New TextBox()
        Label7 = New Label()
        TextBox5 = New TextBox()
        Label8 = New Label()
        Button10 = New Button()
        Button11 = New Button()
        FolderBrowserDialog1 = New FolderBrowserDialog()
        Label9 = New Label()
        TextBox6 = New TextBox()
        FlowLayoutPanel15 = New FlowLayoutPanel()
        Label10 = New Label()
        Label11 = New Label()
        TextBox7 = New TextBox()
        TextBox8 = New TextBox()
        Label12 = New Label()
        TextBox9 = New TextBox()
        Label13 = New Label()
        ComboBox1 = New ComboBox()
        ComboBox2 = New ComboBox()
        Label14 = New Label()
        Button12 = New Button()
        ListBox1 = New ListBox()
        ListBox2 = New ListBox()
        ListBox3 = New ListBox()
        Label15 = New Label()
        CheckBox1 = New CheckBox()
        ContextMenuStrip2.SuspendLayout()
        ContextMenuStrip1.SuspendLayout()
        DirectCast(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        FlowLayoutPanel1.SuspendLayout()
        DirectCast(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox6, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox7, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox8, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox9, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox10, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox11, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox12, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox13, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox14, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox15, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox16, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox17, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox18, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox19, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox20, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox21, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox22, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox23, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox24, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox25, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox26, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox27, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox28, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox29, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox30, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox31, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox32, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox33, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox34, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox35, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox36, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox37, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox38, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox39, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox40, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox41, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox42, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox43, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox44, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox45, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox46, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox47, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox48, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox49, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox50, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox51, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox52, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox53, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox54, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox55, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox56, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox57, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox58, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox59, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox60, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox61, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox62, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox63, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox64, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox65, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox66, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox67, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox68, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox69, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox70, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox71, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox72, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox73, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox74, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox75, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox76, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox77, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox78, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox79, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox80, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox81, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox82, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox83, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox84, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox85, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox86, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox547, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox548, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox90, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox89, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox87, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox88, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox92, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox91, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox93, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox94, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox95, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox96, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox97, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox104, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox105, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox162, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox98, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox549, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox551, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox102, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox550, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox99, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox552, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox100, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox103, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox101, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox107, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox106, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage2.SuspendLayout()
        FlowLayoutPanel2.SuspendLayout()
        DirectCast(PictureBox108, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox109, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox110, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox111, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox112, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox113, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox114, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox115, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox116, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox117, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox118, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox119, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox120, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox121, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox122, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox123, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox124, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox125, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox126, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox127, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox128, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox129, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox130, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox131, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox132, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox133, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox134, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox135, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox136, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox137, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox138, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox139, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox140, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox278, ComponentModel.ISupportInitialize).BeginInit()
        TabPage3.SuspendLayout()
        FlowLayoutPanel3.SuspendLayout()
        DirectCast(PictureBox141, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox142, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox143, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox144, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox145, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox146, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox147, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox148, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox149, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox150, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox151, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox152, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox153, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox154, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox155, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox156, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox157, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox158, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox159, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox160, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox161, ComponentModel.ISupportInitialize).BeginInit()
        TabPage4.SuspendLayout()
        FlowLayoutPanel4.SuspendLayout()
        DirectCast(PictureBox163, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox164, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox165, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox166, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox167, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox168, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox169, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox170, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox171, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox172, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox173, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox174, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox175, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox176, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox177, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox178, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox179, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox180, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox181, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox182, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox183, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox184, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox185, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox186, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox187, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox188, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox189, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox190, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox191, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox192, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox193, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox194, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox195, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox196, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox197, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox198, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox199, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox200, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox201, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox202, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox203, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox204, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox205, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox206, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox207, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox208, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox209, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox210, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox211, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox212, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox213, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox214, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox215, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox216, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox217, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox218, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox219, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox220, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox221, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox222, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox223, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox224, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox225, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox226, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox227, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox228, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox229, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox230, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox231, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox232, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox233, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox234, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox235, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox236, ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(PictureBox237, ComponentModel.ISupportInitialize).BeginInit()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents PictureBox40 As PictureBox
    Friend WithEvents PictureBox41 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents PictureBox47 As PictureBox
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents PictureBox58 As PictureBox
    Friend WithEvents PictureBox59 As PictureBox
    Friend WithEvents PictureBox60 As PictureBox
    Friend WithEvents PictureBox61 As PictureBox
    Friend WithEvents PictureBox62 As PictureBox
    Friend WithEvents PictureBox63 As PictureBox
    Friend WithEvents PictureBox64 As PictureBox
    Friend WithEvents PictureBox65 As PictureBox
    Friend WithEvents PictureBox66 As PictureBox
    Friend WithEvents PictureBox67 As PictureBox
    Friend WithEvents PictureBox68 As PictureBox
    Friend WithEvents PictureBox69 As PictureBox
    Friend WithEvents PictureBox70 As PictureBox
    Friend WithEvents PictureBox71 As PictureBox
    Friend WithEvents PictureBox72 As PictureBox
    Friend WithEvents PictureBox73 As PictureBox
    Friend WithEvents PictureBox74 As PictureBox
    Friend WithEvents PictureBox75 As PictureBox
    Friend WithEvents PictureBox76 As PictureBox
    Friend WithEvents PictureBox77 As PictureBox
    Friend WithEvents PictureBox78 As PictureBox
    Friend WithEvents PictureBox79 As PictureBox
    Friend WithEvents PictureBox80 As PictureBox
    Friend WithEvents PictureBox81 As PictureBox
    Friend WithEvents PictureBox82 As PictureBox
    Friend WithEvents PictureBox83 As PictureBox
    Friend WithEvents PictureBox84 As PictureBox
    Friend WithEvents PictureBox85 As PictureBox
    Friend WithEvents PictureBox86 As PictureBox
    Friend WithEvents PictureBox90 As PictureBox
    Friend WithEvents PictureBox89 As PictureBox
    Friend WithEvents PictureBox87 As PictureBox
    Friend WithEvents PictureBox88 As PictureBox
    Friend WithEvents PictureBox92 As PictureBox
    Friend WithEvents PictureBox91 As PictureBox
    Friend WithEvents PictureBox93 As PictureBox
    Friend WithEvents PictureBox94 As PictureBox
    Friend WithEvents PictureBox95 As PictureBox
    Friend WithEvents PictureBox96 As PictureBox
    Friend WithEvents PictureBox97 As PictureBox
    Friend WithEvents PictureBox104 As PictureBox
    Friend WithEvents PictureBox105 As PictureBox
    Friend WithEvents PictureBox162 As PictureBox
    Friend WithEvents PictureBox98 As PictureBox
    Friend WithEvents PictureBox102 As PictureBox
    Friend WithEvents PictureBox99 As PictureBox
    Friend WithEvents PictureBox100 As PictureBox
    Friend WithEvents PictureBox103 As PictureBox
    Friend WithEvents PictureBox101 As PictureBox
    Friend WithEvents PictureBox107 As PictureBox
    Friend WithEvents PictureBox106 As PictureBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents PictureBox108 As PictureBox
    Friend WithEvents PictureBox109 As PictureBox
    Friend WithEvents PictureBox110 As PictureBox
    Friend WithEvents PictureBox111 As PictureBox
    Friend WithEvents PictureBox112 As PictureBox
    Friend WithEvents PictureBox113 As PictureBox
    Friend WithEvents PictureBox114 As PictureBox
    Friend WithEvents PictureBox115 As PictureBox
    Friend WithEvents PictureBox116 As PictureBox
    Friend WithEvents PictureBox117 As PictureBox
    Friend WithEvents PictureBox118 As PictureBox
    Friend WithEvents PictureBox119 As PictureBox
    Friend WithEvents PictureBox120 As PictureBox
    Friend WithEvents PictureBox121 As PictureBox
    Friend WithEvents PictureBox122 As PictureBox
    Friend WithEvents PictureBox123 As PictureBox
    Friend WithEvents PictureBox124 As PictureBox
    Friend WithEvents PictureBox125 As PictureBox
    Friend WithEvents PictureBox126 As PictureBox
    Friend WithEvents PictureBox127 As PictureBox
    Friend WithEvents PictureBox128 As PictureBox
    Friend WithEvents PictureBox129 As PictureBox
    Friend WithEvents PictureBox130 As PictureBox
    Friend WithEvents PictureBox131 As PictureBox
    Friend WithEvents PictureBox132 As PictureBox
    Friend WithEvents PictureBox133 As PictureBox
    Friend WithEvents PictureBox134 As PictureBox
    Friend WithEvents PictureBox135 As PictureBox
    Friend WithEvents PictureBox136 As PictureBox
    Friend WithEvents PictureBox137 As PictureBox
    Friend WithEvents PictureBox138 As PictureBox
    Friend WithEvents PictureBox139 As PictureBox
    Friend WithEvents PictureBox140 As PictureBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents PictureBox141 As PictureBox
    Friend WithEvents PictureBox142 As PictureBox
    Friend WithEvents PictureBox143 As PictureBox
    Friend WithEvents PictureBox144 As PictureBox
    Friend WithEvents PictureBox145 As PictureBox
    Friend WithEvents PictureBox146 As PictureBox
    Friend WithEvents PictureBox147 As PictureBox
    Friend WithEvents PictureBox148 As PictureBox
    Friend WithEvents PictureBox149 As PictureBox
    Friend WithEvents PictureBox150 As PictureBox
    Friend WithEvents PictureBox151 As PictureBox
    Friend WithEvents PictureBox152 As PictureBox
    Friend WithEvents PictureBox153 As PictureBox
    Friend WithEvents PictureBox154 As PictureBox
    Friend WithEvents PictureBox155 As PictureBox
    Friend WithEvents PictureBox156 As PictureBox
    Friend WithEvents PictureBox157 As PictureBox
    Friend WithEvents PictureBox158 As PictureBox
    Friend WithEvents PictureBox159 As PictureBox
    Friend WithEvents PictureBox160 As PictureBox
    Friend WithEvents PictureBox161 As PictureBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents PictureBox163 As PictureBox
    Friend WithEvents PictureBox164 As PictureBox
    Friend WithEvents PictureBox165 As PictureBox
    Friend WithEvents PictureBox166 As PictureBox
    Friend WithEvents PictureBox167 As PictureBox
    Friend WithEvents PictureBox168 As PictureBox
    Friend WithEvents PictureBox169 As PictureBox
    Friend WithEvents PictureBox170 As PictureBox
    Friend WithEvents PictureBox171 As PictureBox
    Friend WithEvents PictureBox172 As PictureBox
    Friend WithEvents PictureBox173 As PictureBox
    Friend WithEvents PictureBox174 As PictureBox
    Friend WithEvents PictureBox175 As PictureBox
    Friend WithEvents PictureBox176 As PictureBox
    Friend WithEvents PictureBox177 As PictureBox
    Friend WithEvents PictureBox178 As PictureBox
    Friend WithEvents PictureBox179 As PictureBox
    Friend WithEvents PictureBox180 As PictureBox
    Friend WithEvents PictureBox181 As PictureBox
    Friend WithEvents PictureBox182 As PictureBox
    Friend WithEvents PictureBox183 As PictureBox
    Friend WithEvents PictureBox184 As PictureBox
    Friend WithEvents PictureBox185 As PictureBox
    Friend WithEvents PictureBox186 As PictureBox
    Friend WithEvents PictureBox187 As PictureBox
    Friend WithEvents PictureBox188 As PictureBox
    Friend WithEvents PictureBox189 As PictureBox
    Friend WithEvents PictureBox190 As PictureBox
    Friend WithEvents PictureBox191 As PictureBox
    Friend WithEvents PictureBox192 As PictureBox
    Friend WithEvents PictureBox193 As PictureBox
    Friend WithEvents PictureBox194 As PictureBox
    Friend WithEvents PictureBox195 As PictureBox
    Friend WithEvents PictureBox196 As PictureBox
    Friend WithEvents PictureBox197 As PictureBox
    Friend WithEvents PictureBox198 As PictureBox
    Friend WithEvents PictureBox199 As PictureBox
    Friend WithEvents PictureBox200 As PictureBox
    Friend WithEvents PictureBox201 As PictureBox
    Friend WithEvents PictureBox202 As PictureBox
    Friend WithEvents PictureBox203 As PictureBox
    Friend WithEvents PictureBox204 As PictureBox
    Friend WithEvents PictureBox205 As PictureBox
    Friend WithEvents PictureBox206 As PictureBox
    Friend WithEvents PictureBox207 As PictureBox
    Friend WithEvents PictureBox208 As PictureBox
    Friend WithEvents PictureBox209 As PictureBox
    Friend WithEvents PictureBox210 As PictureBox
    Friend WithEvents PictureBox211 As PictureBox
    Friend WithEvents PictureBox212 As PictureBox
    Friend WithEvents PictureBox213 As PictureBox
    Friend WithEvents PictureBox214 As PictureBox
    Friend WithEvents PictureBox215 As PictureBox
    Friend WithEvents PictureBox216 As PictureBox
    Friend WithEvents PictureBox217 As PictureBox
    Friend WithEvents PictureBox218 As PictureBox
    Friend WithEvents PictureBox219 As PictureBox
    Friend WithEvents PictureBox220 As PictureBox
    Friend WithEvents PictureBox221 As PictureBox
    Friend WithEvents PictureBox222 As PictureBox
    Friend WithEvents PictureBox223 As PictureBox
    Friend WithEvents PictureBox224 As PictureBox
    Friend WithEvents PictureBox225 As PictureBox
    Friend WithEvents PictureBox226 As PictureBox
    Friend WithEvents PictureBox227 As PictureBox
    Friend WithEvents PictureBox228 As PictureBox
    Friend WithEvents PictureBox229 As PictureBox
    Friend WithEvents PictureBox230 As PictureBox
    Friend WithEvents PictureBox231 As PictureBox
    Friend WithEvents PictureBox232 As PictureBox
    Friend WithEvents PictureBox233 As PictureBox
    Friend WithEvents PictureBox234 As PictureBox
    Friend WithEvents PictureBox235 As PictureBox
    Friend WithEvents PictureBox236 As PictureBox
    Friend WithEvents PictureBox237 As PictureBox
    Friend WithEvents PictureBox238 As PictureBox
    Friend WithEvents PictureBox239 As PictureBox
    Friend WithEvents PictureBox240 As PictureBox
    Friend WithEvents PictureBox241 As PictureBox
    Friend WithEvents PictureBox242 As PictureBox
    Friend WithEvents PictureBox243 As PictureBox
    Friend WithEvents PictureBox244 As PictureBox
    Friend WithEvents PictureBox245 As PictureBox
    Friend WithEvents PictureBox246 As PictureBox
    Friend WithEvents PictureBox247 As PictureBox
    Friend WithEvents PictureBox248 As PictureBox
    Friend WithEvents PictureBox249 As PictureBox
    Friend WithEvents PictureBox250 As PictureBox
    Friend WithEvents PictureBox251 As PictureBox
    Friend WithEvents PictureBox252 As PictureBox
    Friend WithEvents PictureBox253 As PictureBox
    Friend WithEvents PictureBox254 As PictureBox
    Friend WithEvents PictureBox255 As PictureBox
    Friend WithEvents PictureBox256 As PictureBox
    Friend WithEvents PictureBox257 As PictureBox
    Friend WithEvents PictureBox258 As PictureBox
    Friend WithEvents PictureBox259 As PictureBox
    Friend WithEvents PictureBox260 As PictureBox
    Friend WithEvents PictureBox261 As PictureBox
    Friend WithEvents PictureBox262 As PictureBox
    Friend WithEvents PictureBox263 As PictureBox
    Friend WithEvents PictureBox264 As PictureBox
    Friend WithEvents PictureBox265 As PictureBox
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents PictureBox266 As PictureBox
    Friend WithEvents PictureBox267 As PictureBox
    Friend WithEvents PictureBox268 As PictureBox
    Friend WithEvents PictureBox269 As PictureBox
    Friend WithEvents PictureBox270 As PictureBox
    Friend WithEvents PictureBox271 As PictureBox
    Friend WithEvents PictureBox272 As PictureBox
    Friend WithEvents PictureBox273 As PictureBox
    Friend WithEvents PictureBox274 As PictureBox
    Friend WithEvents PictureBox275 As PictureBox
    Friend WithEvents PictureBox276 As PictureBox
    Friend WithEvents PictureBox277 As PictureBox
    Friend WithEvents PictureBox278 As PictureBox
    Friend WithEvents FlowLayoutPanel5 As FlowLayoutPanel
    Friend WithEvents PictureBox279 As PictureBox
    Friend WithEvents PictureBox280 As PictureBox
    Friend WithEvents PictureBox281 As PictureBox
    Friend WithEvents PictureBox282 As PictureBox
    Friend WithEvents PictureBox283 As PictureBox
    Friend WithEvents PictureBox284 As PictureBox
    Friend WithEvents PictureBox285 As PictureBox
    Friend WithEvents PictureBox286 As PictureBox
    Friend WithEvents PictureBox287 As PictureBox
    Friend WithEvents PictureBox288 As PictureBox
    Friend WithEvents PictureBox289 As PictureBox
    Friend WithEvents PictureBox290 As PictureBox
    Friend WithEvents PictureBox291 As PictureBox
    Friend WithEvents PictureBox292 As PictureBox
    Friend WithEvents PictureBox293 As PictureBox
    Friend WithEvents PictureBox294 As PictureBox
    Friend WithEvents PictureBox295 As PictureBox
    Friend WithEvents PictureBox296 As PictureBox
    Friend WithEvents PictureBox297 As PictureBox
    Friend WithEvents PictureBox298 As PictureBox
    Friend WithEvents PictureBox299 As PictureBox
    Friend WithEvents PictureBox300 As PictureBox
    Friend WithEvents PictureBox301 As PictureBox
    Friend WithEvents PictureBox302 As PictureBox
    Friend WithEvents PictureBox303 As PictureBox
    Friend WithEvents PictureBox304 As PictureBox
    Friend WithEvents PictureBox305 As PictureBox
    Friend WithEvents PictureBox306 As PictureBox
    Friend WithEvents PictureBox307 As PictureBox
    Friend WithEvents PictureBox308 As PictureBox
    Friend WithEvents PictureBox309 As PictureBox
    Friend WithEvents PictureBox310 As PictureBox
    Friend WithEvents PictureBox311 As PictureBox
    Friend WithEvents PictureBox312 As PictureBox
    Friend WithEvents PictureBox313 As PictureBox
    Friend WithEvents PictureBox314 As PictureBox
    Friend WithEvents PictureBox315 As PictureBox
    Friend WithEvents PictureBox316 As PictureBox
    Friend WithEvents PictureBox317 As PictureBox
    Friend WithEvents PictureBox318 As PictureBox
    Friend WithEvents PictureBox319 As PictureBox
    Friend WithEvents PictureBox320 As PictureBox
    Friend WithEvents PictureBox321 As PictureBox
    Friend WithEvents PictureBox322 As PictureBox
    Friend WithEvents PictureBox323 As PictureBox
    Friend WithEvents PictureBox324 As PictureBox
    Friend WithEvents PictureBox325 As PictureBox
    Friend WithEvents PictureBox326 As PictureBox
    Friend WithEvents PictureBox327 As PictureBox
    Friend WithEvents PictureBox328 As PictureBox
    Friend WithEvents PictureBox329 As PictureBox
    Friend WithEvents PictureBox330 As PictureBox
    Friend WithEvents PictureBox331 As PictureBox
    Friend WithEvents PictureBox332 As PictureBox
    Friend WithEvents PictureBox333 As PictureBox
    Friend WithEvents PictureBox334 As PictureBox
    Friend WithEvents PictureBox335 As PictureBox
    Friend WithEvents PictureBox336 As PictureBox
    Friend WithEvents PictureBox337 As PictureBox
    Friend WithEvents PictureBox338 As PictureBox
    Friend WithEvents PictureBox339 As PictureBox
    Friend WithEvents PictureBox340 As PictureBox
    Friend WithEvents PictureBox341 As PictureBox
    Friend WithEvents PictureBox342 As PictureBox
    Friend WithEvents PictureBox343 As PictureBox
    Friend WithEvents PictureBox344 As PictureBox
    Friend WithEvents PictureBox345 As PictureBox
    Friend WithEvents PictureBox346 As PictureBox
    Friend WithEvents PictureBox347 As PictureBox
    Friend WithEvents PictureBox348 As PictureBox
    Friend WithEvents PictureBox349 As PictureBox
    Friend WithEvents PictureBox350 As PictureBox
    Friend WithEvents PictureBox351 As PictureBox
    Friend WithEvents PictureBox352 As PictureBox
    Friend WithEvents PictureBox353 As PictureBox
    Friend WithEvents PictureBox354 As PictureBox
    Friend WithEvents PictureBox355 As PictureBox
    Friend WithEvents PictureBox356 As PictureBox
    Friend WithEvents PictureBox357 As PictureBox
    Friend WithEvents PictureBox358 As PictureBox
    Friend WithEvents PictureBox359 As PictureBox
    Friend WithEvents PictureBox360 As PictureBox
    Friend WithEvents PictureBox361 As PictureBox
    Friend WithEvents PictureBox362 As PictureBox
    Friend WithEvents PictureBox363 As PictureBox
    Friend WithEvents PictureBox364 As PictureBox
    Friend WithEvents PictureBox365 As PictureBox
    Friend WithEvents PictureBox366 As PictureBox
    Friend WithEvents PictureBox367 As PictureBox
    Friend WithEvents PictureBox368 As PictureBox
    Friend WithEvents PictureBox369 As PictureBox
    Friend WithEvents PictureBox370 As PictureBox
    Friend WithEvents PictureBox371 As PictureBox
    Friend WithEvents PictureBox372 As PictureBox
    Friend WithEvents PictureBox373 As PictureBox
    Friend WithEvents PictureBox374 As PictureBox
    Friend WithEvents PictureBox375 As PictureBox
    Friend WithEvents PictureBox376 As PictureBox
    Friend WithEvents PictureBox377 As PictureBox
    Friend WithEvents PictureBox378 As PictureBox
    Friend WithEvents PictureBox379 As PictureBox
    Friend WithEvents PictureBox380 As PictureBox
    Friend WithEvents PictureBox381 As PictureBox
    Friend WithEvents PictureBox382 As PictureBox
    Friend WithEvents PictureBox383 As PictureBox
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents FlowLayoutPanel6 As FlowLayoutPanel
    Friend WithEvents PictureBox384 As PictureBox
    Friend WithEvents PictureBox385 As PictureBox
    Friend WithEvents PictureBox386 As PictureBox
    Friend WithEvents PictureBox387 As PictureBox
    Friend WithEvents PictureBox388 As PictureBox
    Friend WithEvents PictureBox389 As PictureBox
    Friend WithEvents PictureBox390 As PictureBox
    Friend WithEvents PictureBox391 As PictureBox
    Friend WithEvents PictureBox392 As PictureBox
    Friend WithEvents PictureBox393 As PictureBox
    Friend WithEvents PictureBox394 As PictureBox
    Friend WithEvents PictureBox395 As PictureBox
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents FlowLayoutPanel7 As FlowLayoutPanel
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents PictureBox396 As PictureBox
    Friend WithEvents PictureBox397 As PictureBox
    Friend WithEvents PictureBox398 As PictureBox
    Friend WithEvents PictureBox399 As PictureBox
    Friend WithEvents FlowLayoutPanel8 As FlowLayoutPanel
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents PictureBox400 As PictureBox
    Friend WithEvents PictureBox401 As PictureBox
    Friend WithEvents PictureBox402 As PictureBox
    Friend WithEvents PictureBox403 As PictureBox
    Friend WithEvents PictureBox404 As PictureBox
    Friend WithEvents PictureBox405 As PictureBox
    Friend WithEvents PictureBox406 As PictureBox
    Friend WithEvents PictureBox407 As PictureBox
    Friend WithEvents PictureBox408 As PictureBox
    Friend WithEvents PictureBox409 As PictureBox
    Friend WithEvents PictureBox410 As PictureBox
    Friend WithEvents PictureBox411 As PictureBox
    Friend WithEvents PictureBox412 As PictureBox
    Friend WithEvents PictureBox413 As PictureBox
    Friend WithEvents PictureBox414 As PictureBox
    Friend WithEvents PictureBox415 As PictureBox
    Friend WithEvents PictureBox416 As PictureBox
    Friend WithEvents PictureBox417 As PictureBox
    Friend WithEvents PictureBox418 As PictureBox
    Friend WithEvents PictureBox419 As PictureBox
    Friend WithEvents PictureBox420 As PictureBox
    Friend WithEvents PictureBox421 As PictureBox
    Friend WithEvents PictureBox422 As PictureBox
    Friend WithEvents PictureBox423 As PictureBox
    Friend WithEvents PictureBox424 As PictureBox
    Friend WithEvents PictureBox425 As PictureBox
    Friend WithEvents PictureBox426 As PictureBox
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents FlowLayoutPanel9 As FlowLayoutPanel
    Friend WithEvents PictureBox427 As PictureBox
    Friend WithEvents PictureBox428 As PictureBox
    Friend WithEvents PictureBox429 As PictureBox
    Friend WithEvents PictureBox430 As PictureBox
    Friend WithEvents PictureBox431 As PictureBox
    Friend WithEvents PictureBox432 As PictureBox
    Friend WithEvents PictureBox433 As PictureBox
    Friend WithEvents PictureBox434 As PictureBox
    Friend WithEvents PictureBox435 As PictureBox
    Friend WithEvents PictureBox436 As PictureBox
    Friend WithEvents PictureBox437 As PictureBox
    Friend WithEvents PictureBox438 As PictureBox
    Friend WithEvents PictureBox439 As PictureBox
    Friend WithEvents PictureBox440 As PictureBox
    Friend WithEvents PictureBox441 As PictureBox
    Friend WithEvents FlowLayoutPanel10 As FlowLayoutPanel
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents PictureBox442 As PictureBox
    Friend WithEvents PictureBox443 As PictureBox
    Friend WithEvents PictureBox444 As PictureBox
    Friend WithEvents PictureBox445 As PictureBox
    Friend WithEvents PictureBox446 As PictureBox
    Friend WithEvents PictureBox447 As PictureBox
    Friend WithEvents PictureBox448 As PictureBox
    Friend WithEvents PictureBox449 As PictureBox
    Friend WithEvents PictureBox450 As PictureBox
    Friend WithEvents PictureBox451 As PictureBox
    Friend WithEvents PictureBox452 As PictureBox
    Friend WithEvents PictureBox453 As PictureBox
    Friend WithEvents PictureBox454 As PictureBox
    Friend WithEvents PictureBox455 As PictureBox
    Friend WithEvents FlowLayoutPanel11 As FlowLayoutPanel
    Friend WithEvents TabPage12 As TabPage
    Friend WithEvents PictureBox456 As PictureBox
    Friend WithEvents PictureBox457 As PictureBox
    Friend WithEvents PictureBox458 As PictureBox
    Friend WithEvents PictureBox459 As PictureBox
    Friend WithEvents PictureBox460 As PictureBox
    Friend WithEvents PictureBox461 As PictureBox
    Friend WithEvents PictureBox462 As PictureBox
    Friend WithEvents PictureBox463 As PictureBox
    Friend WithEvents PictureBox464 As PictureBox
    Friend WithEvents PictureBox465 As PictureBox
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents FlowLayoutPanel12 As FlowLayoutPanel
    Friend WithEvents PictureBox466 As PictureBox
    Friend WithEvents PictureBox467 As PictureBox
    Friend WithEvents PictureBox468 As PictureBox
    Friend WithEvents PictureBox469 As PictureBox
    Friend WithEvents PictureBox470 As PictureBox
    Friend WithEvents PictureBox471 As PictureBox
    Friend WithEvents PictureBox472 As PictureBox
    Friend WithEvents PictureBox473 As PictureBox
    Friend WithEvents PictureBox474 As PictureBox
    Friend WithEvents PictureBox475 As PictureBox
    Friend WithEvents PictureBox476 As PictureBox
    Friend WithEvents PictureBox477 As PictureBox
    Friend WithEvents PictureBox478 As PictureBox
    Friend WithEvents PictureBox479 As PictureBox
    Friend WithEvents PictureBox480 As PictureBox
    Friend WithEvents FlowLayoutPanel13 As FlowLayoutPanel
    Friend WithEvents PictureBox481 As PictureBox
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents PictureBox482 As PictureBox
    Friend WithEvents PictureBox483 As PictureBox
    Friend WithEvents PictureBox484 As PictureBox
    Friend WithEvents PictureBox485 As PictureBox
    Friend WithEvents PictureBox486 As PictureBox
    Friend WithEvents PictureBox487 As PictureBox
    Friend WithEvents PictureBox488 As PictureBox
    Friend WithEvents PictureBox489 As PictureBox
    Friend WithEvents PictureBox490 As PictureBox
    Friend WithEvents PictureBox491 As PictureBox
    Friend WithEvents PictureBox492 As PictureBox
    Friend WithEvents PictureBox493 As PictureBox
    Friend WithEvents PictureBox494 As PictureBox
    Friend WithEvents PictureBox495 As PictureBox
    Friend WithEvents PictureBox496 As PictureBox
    Friend WithEvents PictureBox497 As PictureBox
    Friend WithEvents PictureBox498 As PictureBox
    Friend WithEvents PictureBox499 As PictureBox
    Friend WithEvents PictureBox500 As PictureBox
    Friend WithEvents PictureBox501 As PictureBox
    Friend WithEvents PictureBox502 As PictureBox
    Friend WithEvents PictureBox503 As PictureBox
    Friend WithEvents PictureBox504 As PictureBox
    Friend WithEvents PictureBox505 As PictureBox
    Friend WithEvents PictureBox506 As PictureBox
    Friend WithEvents PictureBox507 As PictureBox
    Friend WithEvents PictureBox508 As PictureBox
    Friend WithEvents PictureBox509 As PictureBox
    Friend WithEvents PictureBox510 As PictureBox
    Friend WithEvents PictureBox511 As PictureBox
    Friend WithEvents FlowLayoutPanel14 As FlowLayoutPanel
    Friend WithEvents PictureBox512 As PictureBox
    Friend WithEvents PictureBox513 As PictureBox
    Friend WithEvents PictureBox514 As PictureBox
    Friend WithEvents PictureBox515 As PictureBox
    Friend WithEvents PictureBox516 As PictureBox
    Friend WithEvents PictureBox517 As PictureBox
    Friend WithEvents PictureBox518 As PictureBox
    Friend WithEvents PictureBox519 As PictureBox
    Friend WithEvents PictureBox520 As PictureBox
    Friend WithEvents PictureBox521 As PictureBox
    Friend WithEvents PictureBox522 As PictureBox
    Friend WithEvents PictureBox523 As PictureBox
    Friend WithEvents PictureBox524 As PictureBox
    Friend WithEvents PictureBox525 As PictureBox
    Friend WithEvents PictureBox526 As PictureBox
    Friend WithEvents PictureBox527 As PictureBox
    Friend WithEvents PictureBox528 As PictureBox
    Friend WithEvents PictureBox529 As PictureBox
    Friend WithEvents PictureBox530 As PictureBox
    Friend WithEvents PictureBox531 As PictureBox
    Friend WithEvents PictureBox532 As PictureBox
    Friend WithEvents PictureBox533 As PictureBox
    Friend WithEvents PictureBox534 As PictureBox
    Friend WithEvents PictureBox535 As PictureBox
    Friend WithEvents PictureBox536 As PictureBox
    Friend WithEvents PictureBox537 As PictureBox
    Friend WithEvents PictureBox538 As PictureBox
    Friend WithEvents PictureBox539 As PictureBox
    Friend WithEvents PictureBox540 As PictureBox
    Friend WithEvents PictureBox541 As PictureBox
    Friend WithEvents PictureBox542 As PictureBox
    Friend WithEvents PictureBox543 As PictureBox
    Friend WithEvents PictureBox544 As PictureBox
    Friend WithEvents PictureBox545 As PictureBox
    Friend WithEvents PictureBox546 As PictureBox
    Friend WithEvents PictureBox547 As PictureBox
    Friend WithEvents PictureBox548 As PictureBox
    Friend WithEvents PictureBox549 As PictureBox
    Friend WithEvents PictureBox550 As PictureBox
    Friend WithEvents PictureBox551 As PictureBox
    Friend WithEvents PictureBox552 As PictureBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents GennaioListbox1 As ListBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents FebbraioListBox1 As ListBox
    Friend WithEvents MarzoListBox1 As ListBox
    Friend WithEvents AprileListBox1 As ListBox
    Friend WithEvents MaggioListBox1 As ListBox
    Friend WithEvents GiugnoListBox1 As ListBox
    Friend WithEvents LuglioListBox1 As ListBox
    Friend WithEvents AgostoListBox1 As ListBox
    Friend WithEvents SettembreListBox1 As ListBox
    Friend WithEvents OttobreListBox1 As ListBox
    Friend WithEvents NovembreListBox1 As ListBox
    Friend WithEvents DicembreListBox1 As ListBox
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents PictureBox553 As PictureBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents OpenFileDialog2 As OpenFileDialog

End Class
