Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.ctrARtAux2Cyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARPhaseCyc_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtAux2Cyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.ctrARtAux2Cyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARInhibitTime_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtAux1Cyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARReclaimTime_G1 = New System.Windows.Forms.NumericUpDown()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD4_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFxHighCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.ctrARtD3_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFHighCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.ctrARtEFHighCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.ctrARtEFHighCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD2_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFHighCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.ctrARtEFLowCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD1_G1 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFLowCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.ctrARtEFLowCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARNo_G1 = New System.Windows.Forms.RadioButton()
        Me.ctrARtEFLowCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARYes_G1 = New System.Windows.Forms.RadioButton()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIxHighCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.ctrARtILowCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIHighCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc1_G1 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIHighCyc2_G1 = New System.Windows.Forms.ComboBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.ctrARtIHighCyc3_G1 = New System.Windows.Forms.ComboBox()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.ctrARtIHighCyc4_G1 = New System.Windows.Forms.ComboBox()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.btnWriteProGrp1Set_pg2 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.ctrThml_T_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ctrThml_k_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.ctrThml_Trip_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.ctrThml_Alrm_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.ctrThmlNo_G2 = New System.Windows.Forms.RadioButton()
        Me.ctrThmlYes_G2 = New System.Windows.Forms.RadioButton()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.ctrThmlThreshold_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.btnWriteProGrp2Set_pg2 = New System.Windows.Forms.Button()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.ctrARtAux2Cyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrAREarthCyc_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtAux2Cyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARPhaseCyc_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtAux2Cyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.ctrARtAux2Cyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARInhibitTime_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtAux1Cyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.ctrARtAux1Cyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARReclaimTime_G2 = New System.Windows.Forms.NumericUpDown()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD4_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFxHighCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.ctrARtEFxHighCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.ctrARtD3_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFHighCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.ctrARtEFHighCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.ctrARtEFHighCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD2_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFHighCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.ctrARtEFLowCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtD1_G2 = New System.Windows.Forms.NumericUpDown()
        Me.ctrARtEFLowCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.ctrARtEFLowCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARNo_G2 = New System.Windows.Forms.RadioButton()
        Me.ctrARtEFLowCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARYes_G2 = New System.Windows.Forms.RadioButton()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.ctrARtIxHighCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIxHighCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.ctrARtILowCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIHighCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtILowCyc1_G2 = New System.Windows.Forms.ComboBox()
        Me.ctrARtIHighCyc2_G2 = New System.Windows.Forms.ComboBox()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.ctrARtIHighCyc3_G2 = New System.Windows.Forms.ComboBox()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.ctrARtIHighCyc4_G2 = New System.Windows.Forms.ComboBox()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox64 = New System.Windows.Forms.GroupBox()
        Me.CheckBox113 = New System.Windows.Forms.CheckBox()
        Me.CheckBox114 = New System.Windows.Forms.CheckBox()
        Me.CheckBox115 = New System.Windows.Forms.CheckBox()
        Me.CheckBox116 = New System.Windows.Forms.CheckBox()
        Me.CheckBox117 = New System.Windows.Forms.CheckBox()
        Me.CheckBox118 = New System.Windows.Forms.CheckBox()
        Me.CheckBox119 = New System.Windows.Forms.CheckBox()
        Me.CheckBox120 = New System.Windows.Forms.CheckBox()
        Me.CheckBox121 = New System.Windows.Forms.CheckBox()
        Me.CheckBox122 = New System.Windows.Forms.CheckBox()
        Me.CheckBox123 = New System.Windows.Forms.CheckBox()
        Me.CheckBox124 = New System.Windows.Forms.CheckBox()
        Me.CheckBox125 = New System.Windows.Forms.CheckBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.CheckBox126 = New System.Windows.Forms.CheckBox()
        Me.Label336 = New System.Windows.Forms.Label()
        Me.CheckBox127 = New System.Windows.Forms.CheckBox()
        Me.CheckBox128 = New System.Windows.Forms.CheckBox()
        Me.CheckBox129 = New System.Windows.Forms.CheckBox()
        Me.CheckBox130 = New System.Windows.Forms.CheckBox()
        Me.CheckBox131 = New System.Windows.Forms.CheckBox()
        Me.CheckBox132 = New System.Windows.Forms.CheckBox()
        Me.CheckBox133 = New System.Windows.Forms.CheckBox()
        Me.CheckBox134 = New System.Windows.Forms.CheckBox()
        Me.CheckBox135 = New System.Windows.Forms.CheckBox()
        Me.CheckBox136 = New System.Windows.Forms.CheckBox()
        Me.GroupBox65 = New System.Windows.Forms.GroupBox()
        Me.CheckBox137 = New System.Windows.Forms.CheckBox()
        Me.CheckBox138 = New System.Windows.Forms.CheckBox()
        Me.CheckBox139 = New System.Windows.Forms.CheckBox()
        Me.CheckBox140 = New System.Windows.Forms.CheckBox()
        Me.CheckBox141 = New System.Windows.Forms.CheckBox()
        Me.CheckBox142 = New System.Windows.Forms.CheckBox()
        Me.CheckBox143 = New System.Windows.Forms.CheckBox()
        Me.CheckBox144 = New System.Windows.Forms.CheckBox()
        Me.CheckBox145 = New System.Windows.Forms.CheckBox()
        Me.CheckBox146 = New System.Windows.Forms.CheckBox()
        Me.CheckBox147 = New System.Windows.Forms.CheckBox()
        Me.CheckBox148 = New System.Windows.Forms.CheckBox()
        Me.CheckBox149 = New System.Windows.Forms.CheckBox()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.CheckBox150 = New System.Windows.Forms.CheckBox()
        Me.Label337 = New System.Windows.Forms.Label()
        Me.CheckBox151 = New System.Windows.Forms.CheckBox()
        Me.CheckBox152 = New System.Windows.Forms.CheckBox()
        Me.CheckBox153 = New System.Windows.Forms.CheckBox()
        Me.CheckBox154 = New System.Windows.Forms.CheckBox()
        Me.CheckBox155 = New System.Windows.Forms.CheckBox()
        Me.CheckBox156 = New System.Windows.Forms.CheckBox()
        Me.CheckBox157 = New System.Windows.Forms.CheckBox()
        Me.CheckBox158 = New System.Windows.Forms.CheckBox()
        Me.CheckBox159 = New System.Windows.Forms.CheckBox()
        Me.CheckBox160 = New System.Windows.Forms.CheckBox()
        Me.GroupBox66 = New System.Windows.Forms.GroupBox()
        Me.CheckBox161 = New System.Windows.Forms.CheckBox()
        Me.CheckBox162 = New System.Windows.Forms.CheckBox()
        Me.CheckBox163 = New System.Windows.Forms.CheckBox()
        Me.CheckBox164 = New System.Windows.Forms.CheckBox()
        Me.CheckBox165 = New System.Windows.Forms.CheckBox()
        Me.CheckBox166 = New System.Windows.Forms.CheckBox()
        Me.CheckBox167 = New System.Windows.Forms.CheckBox()
        Me.CheckBox168 = New System.Windows.Forms.CheckBox()
        Me.CheckBox169 = New System.Windows.Forms.CheckBox()
        Me.CheckBox170 = New System.Windows.Forms.CheckBox()
        Me.CheckBox171 = New System.Windows.Forms.CheckBox()
        Me.CheckBox172 = New System.Windows.Forms.CheckBox()
        Me.CheckBox173 = New System.Windows.Forms.CheckBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.CheckBox174 = New System.Windows.Forms.CheckBox()
        Me.Label338 = New System.Windows.Forms.Label()
        Me.CheckBox175 = New System.Windows.Forms.CheckBox()
        Me.CheckBox176 = New System.Windows.Forms.CheckBox()
        Me.CheckBox177 = New System.Windows.Forms.CheckBox()
        Me.CheckBox178 = New System.Windows.Forms.CheckBox()
        Me.CheckBox179 = New System.Windows.Forms.CheckBox()
        Me.CheckBox180 = New System.Windows.Forms.CheckBox()
        Me.CheckBox181 = New System.Windows.Forms.CheckBox()
        Me.CheckBox182 = New System.Windows.Forms.CheckBox()
        Me.CheckBox183 = New System.Windows.Forms.CheckBox()
        Me.CheckBox184 = New System.Windows.Forms.CheckBox()
        Me.CheckBox185 = New System.Windows.Forms.CheckBox()
        Me.GroupBox67 = New System.Windows.Forms.GroupBox()
        Me.CheckBox186 = New System.Windows.Forms.CheckBox()
        Me.CheckBox187 = New System.Windows.Forms.CheckBox()
        Me.CheckBox188 = New System.Windows.Forms.CheckBox()
        Me.CheckBox189 = New System.Windows.Forms.CheckBox()
        Me.CheckBox190 = New System.Windows.Forms.CheckBox()
        Me.CheckBox191 = New System.Windows.Forms.CheckBox()
        Me.CheckBox192 = New System.Windows.Forms.CheckBox()
        Me.CheckBox193 = New System.Windows.Forms.CheckBox()
        Me.CheckBox194 = New System.Windows.Forms.CheckBox()
        Me.CheckBox195 = New System.Windows.Forms.CheckBox()
        Me.CheckBox196 = New System.Windows.Forms.CheckBox()
        Me.CheckBox197 = New System.Windows.Forms.CheckBox()
        Me.CheckBox198 = New System.Windows.Forms.CheckBox()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.CheckBox199 = New System.Windows.Forms.CheckBox()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.CheckBox200 = New System.Windows.Forms.CheckBox()
        Me.CheckBox201 = New System.Windows.Forms.CheckBox()
        Me.CheckBox202 = New System.Windows.Forms.CheckBox()
        Me.CheckBox203 = New System.Windows.Forms.CheckBox()
        Me.CheckBox204 = New System.Windows.Forms.CheckBox()
        Me.CheckBox205 = New System.Windows.Forms.CheckBox()
        Me.CheckBox206 = New System.Windows.Forms.CheckBox()
        Me.CheckBox207 = New System.Windows.Forms.CheckBox()
        Me.CheckBox208 = New System.Windows.Forms.CheckBox()
        Me.CheckBox209 = New System.Windows.Forms.CheckBox()
        Me.CheckBox210 = New System.Windows.Forms.CheckBox()
        Me.CheckBox211 = New System.Windows.Forms.CheckBox()
        Me.CheckBox212 = New System.Windows.Forms.CheckBox()
        Me.CheckBox213 = New System.Windows.Forms.CheckBox()
        Me.CheckBox214 = New System.Windows.Forms.CheckBox()
        Me.CheckBox215 = New System.Windows.Forms.CheckBox()
        Me.CheckBox216 = New System.Windows.Forms.CheckBox()
        Me.CheckBox217 = New System.Windows.Forms.CheckBox()
        Me.CheckBox218 = New System.Windows.Forms.CheckBox()
        Me.CheckBox219 = New System.Windows.Forms.CheckBox()
        Me.CheckBox220 = New System.Windows.Forms.CheckBox()
        Me.CheckBox221 = New System.Windows.Forms.CheckBox()
        Me.CheckBox222 = New System.Windows.Forms.CheckBox()
        Me.CheckBox223 = New System.Windows.Forms.CheckBox()
        Me.CheckBox224 = New System.Windows.Forms.CheckBox()
        Me.BtnChkDefault = New System.Windows.Forms.Button()
        Me.BtnChgSerial = New System.Windows.Forms.Button()
        Me.BtnWriteDefault = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        CType(Me.ctrOp5CBFP_Dly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.ctrOp4CBFP_Dly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.ctrOp3CBFP_Dly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.ctrOp2CBFP_Dly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        CType(Me.ctrIp4AuxTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIp4TCSDly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ctrIp3AuxTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIp3TCSDly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.ctrIp2AuxTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIp2TCSDly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.ctrIp1AuxTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIp1TCSDly, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.ctrI2LowTMS_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2LowDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2LowThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        CType(Me.ctrI2HighThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2HighDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        CType(Me.ctrEFxHighThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFxHighDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.ctrEFLowTms_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFLowDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFLowThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.ctrEFHighThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFHighDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.ctrIxHighThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIxHighDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        CType(Me.ctrILowTms_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrILowDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrILowThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        CType(Me.ctrIHighThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIHighDly_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        CType(Me.ctrI2LowTMS_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2LowDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2LowThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.ctrI2HighThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrI2HighDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        CType(Me.ctrEFxHighThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFxHighDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.ctrEFLowTMS_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFLowDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFLowThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.ctrEFHighThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrEFHighDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ctrIxHighThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIxHighDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.ctrILowTms_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrILowDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrILowThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.ctrIHighThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIHighDly_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        CType(Me.ctrInrH2Ratio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrInrtReset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox56.SuspendLayout()
        CType(Me.ctrECTPri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrLCTPri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox54.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.ctrCBEAmps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ctrCBOperation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.ctrCBCloseTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ctrCBOpenTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox53.SuspendLayout()
        CType(Me.ctrDistPreTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox38.SuspendLayout()
        CType(Me.ctrCLPULevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrCLPUDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrTimeWindow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ctrtIdmdDly, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrIdmdThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ctrLCDOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.ctrThml_T_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_k_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_Trip_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_Alrm_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThmlThreshold_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox55.SuspendLayout()
        CType(Me.ctrAREarthCyc_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARPhaseCyc_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARInhibitTime_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARReclaimTime_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD4_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD3_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD2_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD1_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.ctrThml_T_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_k_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_Trip_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThml_Alrm_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrThmlThreshold_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox57.SuspendLayout()
        CType(Me.ctrAREarthCyc_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARPhaseCyc_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARInhibitTime_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARReclaimTime_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD4_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD3_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD2_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctrARtD1_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.SuspendLayout()
        '
        'LoadFileToolStripMenuItem
        '
        Me.LoadFileToolStripMenuItem.Name = "LoadFileToolStripMenuItem"
        Me.LoadFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoadFileToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.LoadFileToolStripMenuItem.Text = "&Load File"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HistoryRecordToolStripMenuItem, Me.SettingValueToolStripMenuItem})
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.SaveFileToolStripMenuItem.Text = "&Save File "
        '
        'HistoryRecordToolStripMenuItem
        '
        Me.HistoryRecordToolStripMenuItem.Name = "HistoryRecordToolStripMenuItem"
        Me.HistoryRecordToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.HistoryRecordToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.HistoryRecordToolStripMenuItem.Text = "&Trip's Record"
        '
        'SettingValueToolStripMenuItem
        '
        Me.SettingValueToolStripMenuItem.Name = "SettingValueToolStripMenuItem"
        Me.SettingValueToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SettingValueToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.SettingValueToolStripMenuItem.Text = "&Setting's Value"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem1.Text = "&Load File"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem2.Text = "&Save File "
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem3.Text = "&Trip's Record"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem4.Text = "&Setting's Value"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(150, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem5.Text = "&Exit"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem6.Text = "&Load File"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem7.Text = "&Save File "
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem8.Text = "&Trip's Record"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem9.Text = "&Setting's Value"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(150, 6)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem10.Text = "&Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripSeparator4, Me.ToolStripMenuItem15})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripMenuItem11.Text = "&Load Setting..."
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripMenuItem12.Text = "&Save Settings..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(187, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(190, 22)
        Me.ToolStripMenuItem15.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetRelayPasswordToolStripMenuItem, Me.CommunicationSettingToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ResetRelayPasswordToolStripMenuItem
        '
        Me.ResetRelayPasswordToolStripMenuItem.Name = "ResetRelayPasswordToolStripMenuItem"
        Me.ResetRelayPasswordToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ResetRelayPasswordToolStripMenuItem.Text = "Reset Relay Password"
        '
        'CommunicationSettingToolStripMenuItem
        '
        Me.CommunicationSettingToolStripMenuItem.Name = "CommunicationSettingToolStripMenuItem"
        Me.CommunicationSettingToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.CommunicationSettingToolStripMenuItem.Text = "Communication Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AboutToolStripMenuItem.Text = "About AlvaRex"
        '
        'btnWriteAllSet
        '
        Me.btnWriteAllSet.Location = New System.Drawing.Point(845, 517)
        Me.btnWriteAllSet.Name = "btnWriteAllSet"
        Me.btnWriteAllSet.Size = New System.Drawing.Size(126, 26)
        Me.btnWriteAllSet.TabIndex = 12
        Me.btnWriteAllSet.Text = "Write All Settings"
        Me.btnWriteAllSet.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(252, 474)
        Me.GroupBox10.TabIndex = 8
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Phase Overcurrent"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 326)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(176, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "s"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(110, 102)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown8.TabIndex = 11
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(17, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "tI>>>"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 74)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "I>> Threshold"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(17, 44)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 13)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "I>> Sample"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "I>>>?"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox12.Controls.Add(Me.ComboBox10)
        Me.GroupBox12.Controls.Add(Me.ComboBox11)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox12.Controls.Add(Me.Label26)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.RadioButton3)
        Me.GroupBox12.Controls.Add(Me.RadioButton4)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox12.Controls.Add(Me.Label30)
        Me.GroupBox12.Controls.Add(Me.Label31)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(110, 133)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown9.TabIndex = 21
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(110, 102)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox10.TabIndex = 10
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(110, 72)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox11.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(176, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(12, 13)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "s"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(110, 164)
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown10.TabIndex = 20
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 165)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "tI>"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 135)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "ktI>"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 105)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 13)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "I> IDMT Curve"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(159, 15)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton3.TabIndex = 9
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "No"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(110, 15)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton4.TabIndex = 8
        Me.RadioButton4.Text = "Yes"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(176, 42)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "x In"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(110, 40)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown13.TabIndex = 8
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(73, 13)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "I> Delay Type"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "I> Threshold"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(16, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "I>?"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label33)
        Me.GroupBox13.Controls.Add(Me.Label34)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 217)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(224, 103)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(176, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "x In"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(176, 74)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(12, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "s"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(110, 42)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown14.TabIndex = 11
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(110, 72)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown16.TabIndex = 11
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(16, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 13)
        Me.Label35.TabIndex = 16
        Me.Label35.Text = "tI>>"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 44)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 13)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "I>> Threshold"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 14)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 13)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "I>>?"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox15)
        Me.GroupBox14.Controls.Add(Me.GroupBox16)
        Me.GroupBox14.Controls.Add(Me.GroupBox17)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(252, 474)
        Me.GroupBox14.TabIndex = 8
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Phase Overcurrent"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label40)
        Me.GroupBox15.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox15.Controls.Add(Me.Label49)
        Me.GroupBox15.Controls.Add(Me.Label50)
        Me.GroupBox15.Controls.Add(Me.Label51)
        Me.GroupBox15.Controls.Add(Me.Label52)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 326)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(224, 130)
        Me.GroupBox15.TabIndex = 10
        Me.GroupBox15.TabStop = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
    End Sub

End Class
