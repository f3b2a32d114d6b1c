<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents openFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents mmLog As System.Windows.Forms.TextBox
    Friend WithEvents label120 As System.Windows.Forms.Label
    Friend WithEvents cbDebugMode As System.Windows.Forms.CheckBox
    Friend WithEvents rbPreview As System.Windows.Forms.RadioButton
    Friend WithEvents rbConvert As System.Windows.Forms.RadioButton
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btSelectOutput As System.Windows.Forms.Button
    Friend WithEvents label15 As System.Windows.Forms.Label
    Friend WithEvents tabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents edHeight As System.Windows.Forms.TextBox
    Friend WithEvents edWidth As System.Windows.Forms.TextBox
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents cbResize As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents cbUseLameInAVI As System.Windows.Forms.CheckBox
    Friend WithEvents label7 As System.Windows.Forms.Label
    Friend WithEvents label6 As System.Windows.Forms.Label
    Friend WithEvents label5 As System.Windows.Forms.Label
    Friend WithEvents btAudioSettings As System.Windows.Forms.Button
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents btVideoSettings As System.Windows.Forms.Button
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents tabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl11 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents label189 As System.Windows.Forms.Label
    Friend WithEvents label190 As System.Windows.Forms.Label
    Friend WithEvents label191 As System.Windows.Forms.Label
    Friend WithEvents label192 As System.Windows.Forms.Label
    Friend WithEvents label188 As System.Windows.Forms.Label
    Friend WithEvents label187 As System.Windows.Forms.Label
    Friend WithEvents label183 As System.Windows.Forms.Label
    Friend WithEvents edWMVVideoPeakBitrate As System.Windows.Forms.TextBox
    Friend WithEvents label184 As System.Windows.Forms.Label
    Friend WithEvents label185 As System.Windows.Forms.Label
    Friend WithEvents label186 As System.Windows.Forms.Label
    Friend WithEvents label62 As System.Windows.Forms.Label
    Friend WithEvents label182 As System.Windows.Forms.Label
    Friend WithEvents label174 As System.Windows.Forms.Label
    Friend WithEvents label175 As System.Windows.Forms.Label
    Friend WithEvents tabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents label193 As System.Windows.Forms.Label
    Friend WithEvents label194 As System.Windows.Forms.Label
    Friend WithEvents label195 As System.Windows.Forms.Label
    Friend WithEvents label196 As System.Windows.Forms.Label
    Friend WithEvents label197 As System.Windows.Forms.Label
    Friend WithEvents rbWMVCustom As System.Windows.Forms.RadioButton
    Friend WithEvents btSelectWM As System.Windows.Forms.Button
    Friend WithEvents label8 As System.Windows.Forms.Label
    Friend WithEvents tabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rbDVType2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbDVType1 As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents rbDVNTSC As System.Windows.Forms.RadioButton
    Friend WithEvents rbDVPAL As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents cbDVChannels As System.Windows.Forms.ComboBox
    Friend WithEvents cbDVSampleRate As System.Windows.Forms.ComboBox
    Friend WithEvents tabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents btAudioSettings2 As System.Windows.Forms.Button
    Friend WithEvents label67 As System.Windows.Forms.Label
    Friend WithEvents label68 As System.Windows.Forms.Label
    Friend WithEvents label69 As System.Windows.Forms.Label
    Friend WithEvents label70 As System.Windows.Forms.Label
    Friend WithEvents tabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents label71 As System.Windows.Forms.Label
    Friend WithEvents tbLameEncodingQuality As System.Windows.Forms.TrackBar
    Friend WithEvents label13 As System.Windows.Forms.Label
    Friend WithEvents label14 As System.Windows.Forms.Label
    Friend WithEvents groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents rbLameMono As System.Windows.Forms.RadioButton
    Friend WithEvents rbLameDualChannels As System.Windows.Forms.RadioButton
    Friend WithEvents rbLameJointStereo As System.Windows.Forms.RadioButton
    Friend WithEvents rbLameStandardStereo As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents label74 As System.Windows.Forms.Label
    Friend WithEvents tbLameVBRQuality As System.Windows.Forms.TrackBar
    Friend WithEvents label75 As System.Windows.Forms.Label
    Friend WithEvents label76 As System.Windows.Forms.Label
    Friend WithEvents label77 As System.Windows.Forms.Label
    Friend WithEvents label78 As System.Windows.Forms.Label
    Friend WithEvents rbLameVBR As System.Windows.Forms.RadioButton
    Friend WithEvents rbLameCBR As System.Windows.Forms.RadioButton
    Friend WithEvents tabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents cbLameVoiceEncodingMode As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameModeFixed As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameEnableXingVBRTag As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameDisableShortBlocks As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameStrictISOCompilance As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameKeepAllFrequences As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameStrictlyEnforceVBRMinBitrate As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameForceMono As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameCRCProtected As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameOriginal As System.Windows.Forms.CheckBox
    Friend WithEvents cbLameCopyright As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents label60 As System.Windows.Forms.Label
    Friend WithEvents label61 As System.Windows.Forms.Label
    Friend WithEvents label58 As System.Windows.Forms.Label
    Friend WithEvents label59 As System.Windows.Forms.Label
    Friend WithEvents label57 As System.Windows.Forms.Label
    Friend WithEvents label56 As System.Windows.Forms.Label
    Friend WithEvents rbOGGBitrate As System.Windows.Forms.RadioButton
    Friend WithEvents edOGGQuality As System.Windows.Forms.TextBox
    Friend WithEvents label55 As System.Windows.Forms.Label
    Friend WithEvents rbOGGQuality As System.Windows.Forms.RadioButton
    Friend WithEvents tabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btCustomFilewriterSettings As System.Windows.Forms.Button
    Friend WithEvents cbUseSpecialFilewriter As System.Windows.Forms.CheckBox
    Friend WithEvents cbCustomMuxFilterIsEncoder As System.Windows.Forms.CheckBox
    Friend WithEvents btCustomMuxerSettings As System.Windows.Forms.Button
    Friend WithEvents label34 As System.Windows.Forms.Label
    Friend WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btCustomDSFiltersASettings As System.Windows.Forms.Button
    Friend WithEvents rbCustomUseDSFiltersCat As System.Windows.Forms.RadioButton
    Friend WithEvents btCustomAudioCodecSettings As System.Windows.Forms.Button
    Friend WithEvents rbCustomUseAudioCodecsCat As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btCustomDSFiltersVSettings As System.Windows.Forms.Button
    Friend WithEvents rbCustomUseDSFiltersCap As System.Windows.Forms.RadioButton
    Friend WithEvents btCustomVideoCodecSettings As System.Windows.Forms.Button
    Friend WithEvents rbCustomUseVideoCodecsCat As System.Windows.Forms.RadioButton
    Friend WithEvents tabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents label9 As System.Windows.Forms.Label
    Friend WithEvents tabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl17 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage68 As System.Windows.Forms.TabPage
    Friend WithEvents label201 As System.Windows.Forms.Label
    Friend WithEvents label200 As System.Windows.Forms.Label
    Friend WithEvents label199 As System.Windows.Forms.Label
    Friend WithEvents label198 As System.Windows.Forms.Label
    Friend WithEvents tabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents btTextLogoUpdateParams As System.Windows.Forms.Button
    Friend WithEvents tabControl8 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage35 As System.Windows.Forms.TabPage
    Friend WithEvents label39 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoBGColor As System.Windows.Forms.Panel
    Friend WithEvents label40 As System.Windows.Forms.Label
    Friend WithEvents cbTextLogoTranspBG As System.Windows.Forms.CheckBox
    Friend WithEvents cbTextLogoRightToLeft As System.Windows.Forms.CheckBox
    Friend WithEvents cbTextLogoVertical As System.Windows.Forms.CheckBox
    Friend WithEvents label41 As System.Windows.Forms.Label
    Friend WithEvents tbTextLogoTransp As System.Windows.Forms.TrackBar
    Friend WithEvents tabPage36 As System.Windows.Forms.TabPage
    Friend WithEvents label107 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoGradColor2 As System.Windows.Forms.Panel
    Friend WithEvents label135 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoGradColor1 As System.Windows.Forms.Panel
    Friend WithEvents label136 As System.Windows.Forms.Label
    Friend WithEvents cbTextLogoGradientEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage37 As System.Windows.Forms.TabPage
    Friend WithEvents edTextLogoHeight As System.Windows.Forms.TextBox
    Friend WithEvents label137 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoWidth As System.Windows.Forms.TextBox
    Friend WithEvents label138 As System.Windows.Forms.Label
    Friend WithEvents cbTextLogoUseRect As System.Windows.Forms.CheckBox
    Friend WithEvents edTextLogoTop As System.Windows.Forms.TextBox
    Friend WithEvents label139 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoLeft As System.Windows.Forms.TextBox
    Friend WithEvents label140 As System.Windows.Forms.Label
    Friend WithEvents tabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents label141 As System.Windows.Forms.Label
    Friend WithEvents label142 As System.Windows.Forms.Label
    Friend WithEvents tabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents edTextLogoOuterSize As System.Windows.Forms.TextBox
    Friend WithEvents label143 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoInnerSize As System.Windows.Forms.TextBox
    Friend WithEvents label144 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoOuterColor As System.Windows.Forms.Panel
    Friend WithEvents label145 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoInnerColor As System.Windows.Forms.Panel
    Friend WithEvents label146 As System.Windows.Forms.Label
    Friend WithEvents label147 As System.Windows.Forms.Label
    Friend WithEvents tabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents rbTextLogoFlipXY As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoFlipY As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoFlipX As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoFlipNone As System.Windows.Forms.RadioButton
    Friend WithEvents groupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents rbTextLogoDegree270 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoDegree180 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoDegree90 As System.Windows.Forms.RadioButton
    Friend WithEvents rbTextLogoDegree0 As System.Windows.Forms.RadioButton
    Friend WithEvents tabPage41 As System.Windows.Forms.TabPage
    Friend WithEvents edTextLogoShapeHeight As System.Windows.Forms.TextBox
    Friend WithEvents label148 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoShapeWidth As System.Windows.Forms.TextBox
    Friend WithEvents label149 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoShapeTop As System.Windows.Forms.TextBox
    Friend WithEvents label150 As System.Windows.Forms.Label
    Friend WithEvents edTextLogoShapeLeft As System.Windows.Forms.TextBox
    Friend WithEvents label151 As System.Windows.Forms.Label
    Friend WithEvents label152 As System.Windows.Forms.Label
    Friend WithEvents pnTextLogoShapeColor As System.Windows.Forms.Panel
    Friend WithEvents label153 As System.Windows.Forms.Label
    Friend WithEvents cbTextLogoShapeEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents btFont As System.Windows.Forms.Button
    Friend WithEvents edTextLogo As System.Windows.Forms.TextBox
    Friend WithEvents cbTextLogo As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage42 As System.Windows.Forms.TabPage
    Friend WithEvents pnGraphicLogoColorKey As System.Windows.Forms.Panel
    Friend WithEvents cbGraphicLogoUseColorKey As System.Windows.Forms.CheckBox
    Friend WithEvents label154 As System.Windows.Forms.Label
    Friend WithEvents tbGraphicLogoTransp As System.Windows.Forms.TrackBar
    Friend WithEvents groupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents cbGraphicLogoShowAlways As System.Windows.Forms.CheckBox
    Friend WithEvents edGraphicLogoStopTime As System.Windows.Forms.TextBox
    Friend WithEvents lbGraphicLogoStopTime As System.Windows.Forms.Label
    Friend WithEvents edGraphicLogoStartTime As System.Windows.Forms.TextBox
    Friend WithEvents lbGraphicLogoStartTime As System.Windows.Forms.Label
    Friend WithEvents groupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents edGraphicLogoTop As System.Windows.Forms.TextBox
    Friend WithEvents label155 As System.Windows.Forms.Label
    Friend WithEvents edGraphicLogoLeft As System.Windows.Forms.TextBox
    Friend WithEvents label156 As System.Windows.Forms.Label
    Friend WithEvents btSelectImage As System.Windows.Forms.Button
    Friend WithEvents label157 As System.Windows.Forms.Label
    Friend WithEvents edGraphicLogoFilename As System.Windows.Forms.TextBox
    Friend WithEvents cbGraphicLogo As System.Windows.Forms.CheckBox
    Friend WithEvents tbContrast As System.Windows.Forms.TrackBar
    Friend WithEvents tbDarkness As System.Windows.Forms.TrackBar
    Friend WithEvents tbLightness As System.Windows.Forms.TrackBar
    Friend WithEvents tbSaturation As System.Windows.Forms.TrackBar
    Friend WithEvents cbInvert As System.Windows.Forms.CheckBox
    Friend WithEvents cbGreyscale As System.Windows.Forms.CheckBox
    Friend WithEvents cbEffects As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage69 As System.Windows.Forms.TabPage
    Friend WithEvents label211 As System.Windows.Forms.Label
    Friend WithEvents edDeintTriangleWeight As System.Windows.Forms.TextBox
    Friend WithEvents label212 As System.Windows.Forms.Label
    Friend WithEvents label210 As System.Windows.Forms.Label
    Friend WithEvents label209 As System.Windows.Forms.Label
    Friend WithEvents label206 As System.Windows.Forms.Label
    Friend WithEvents edDeintBlendConstants2 As System.Windows.Forms.TextBox
    Friend WithEvents label207 As System.Windows.Forms.Label
    Friend WithEvents edDeintBlendConstants1 As System.Windows.Forms.TextBox
    Friend WithEvents label208 As System.Windows.Forms.Label
    Friend WithEvents label204 As System.Windows.Forms.Label
    Friend WithEvents edDeintBlendThreshold2 As System.Windows.Forms.TextBox
    Friend WithEvents label205 As System.Windows.Forms.Label
    Friend WithEvents edDeintBlendThreshold1 As System.Windows.Forms.TextBox
    Friend WithEvents label203 As System.Windows.Forms.Label
    Friend WithEvents label202 As System.Windows.Forms.Label
    Friend WithEvents edDeintCAVTThreshold As System.Windows.Forms.TextBox
    Friend WithEvents label104 As System.Windows.Forms.Label
    Friend WithEvents rbDeintTriangleEnabled As System.Windows.Forms.RadioButton
    Friend WithEvents rbDeintBlendEnabled As System.Windows.Forms.RadioButton
    Friend WithEvents rbDeintCAVTEnabled As System.Windows.Forms.RadioButton
    Friend WithEvents cbDeinterlace As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage59 As System.Windows.Forms.TabPage
    Friend WithEvents rbDenoiseCAST As System.Windows.Forms.RadioButton
    Friend WithEvents rbDenoiseMosquito As System.Windows.Forms.RadioButton
    Friend WithEvents cbDenoise As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage70 As System.Windows.Forms.TabPage
    Friend WithEvents btFilterDelete As System.Windows.Forms.Button
    Friend WithEvents btFilterDeleteAll As System.Windows.Forms.Button
    Friend WithEvents btFilterSettings2 As System.Windows.Forms.Button
    Friend WithEvents lbFilters As System.Windows.Forms.ListBox
    Friend WithEvents label106 As System.Windows.Forms.Label
    Friend WithEvents btFilterSettings As System.Windows.Forms.Button
    Friend WithEvents btFilterAdd As System.Windows.Forms.Button
    Friend WithEvents cbFilters As System.Windows.Forms.ComboBox
    Friend WithEvents label105 As System.Windows.Forms.Label
    Friend WithEvents tabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents label47 As System.Windows.Forms.Label
    Friend WithEvents edTransStopTime As System.Windows.Forms.TextBox
    Friend WithEvents label48 As System.Windows.Forms.Label
    Friend WithEvents label46 As System.Windows.Forms.Label
    Friend WithEvents edTransStartTime As System.Windows.Forms.TextBox
    Friend WithEvents label45 As System.Windows.Forms.Label
    Friend WithEvents btAddTransition As System.Windows.Forms.Button
    Friend WithEvents label44 As System.Windows.Forms.Label
    Friend WithEvents label43 As System.Windows.Forms.Label
    Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl18 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage71 As System.Windows.Forms.TabPage
    Friend WithEvents label231 As System.Windows.Forms.Label
    Friend WithEvents label230 As System.Windows.Forms.Label
    Friend WithEvents tbAudAmplifyAmp As System.Windows.Forms.TrackBar
    Friend WithEvents label95 As System.Windows.Forms.Label
    Friend WithEvents cbAudAmplifyEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents tabPage72 As System.Windows.Forms.TabPage
    Friend WithEvents btAudEqRefresh As System.Windows.Forms.Button
    Friend WithEvents label243 As System.Windows.Forms.Label
    Friend WithEvents label242 As System.Windows.Forms.Label
    Friend WithEvents label241 As System.Windows.Forms.Label
    Friend WithEvents label240 As System.Windows.Forms.Label
    Friend WithEvents label239 As System.Windows.Forms.Label
    Friend WithEvents label238 As System.Windows.Forms.Label
    Friend WithEvents label237 As System.Windows.Forms.Label
    Friend WithEvents rbVR As System.Windows.Forms.RadioButton
    Friend WithEvents linkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents label72 As System.Windows.Forms.Label
    Friend WithEvents label73 As System.Windows.Forms.Label
    Friend WithEvents label50 As System.Windows.Forms.Label
    Friend WithEvents groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbSpeed As System.Windows.Forms.Label
    Friend WithEvents label42 As System.Windows.Forms.Label
    Friend WithEvents label37 As System.Windows.Forms.Label
    Friend WithEvents label38 As System.Windows.Forms.Label
    Friend WithEvents label36 As System.Windows.Forms.Label
    Friend WithEvents label35 As System.Windows.Forms.Label
    Friend WithEvents btClearList As System.Windows.Forms.Button
    Friend WithEvents btAddInputFile As System.Windows.Forms.Button
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents btStop As System.Windows.Forms.Button
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents tbSeeking As System.Windows.Forms.TrackBar
    Friend WithEvents openFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tabControl16 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage62 As System.Windows.Forms.TabPage
    Friend WithEvents textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents tabPage64 As System.Windows.Forms.TabPage
    Friend WithEvents cbFFVideoInterlace As System.Windows.Forms.CheckBox
    Friend WithEvents edFFVideoBitrateMax As System.Windows.Forms.TextBox
    Friend WithEvents label218 As System.Windows.Forms.Label
    Friend WithEvents edFFVBVBufferSize As System.Windows.Forms.TextBox
    Friend WithEvents label224 As System.Windows.Forms.Label
    Friend WithEvents label225 As System.Windows.Forms.Label
    Friend WithEvents edFFVideoBitrateMin As System.Windows.Forms.TextBox
    Friend WithEvents label226 As System.Windows.Forms.Label
    Friend WithEvents label227 As System.Windows.Forms.Label
    Friend WithEvents edFFTargetBitrate As System.Windows.Forms.TextBox
    Friend WithEvents label228 As System.Windows.Forms.Label
    Friend WithEvents label255 As System.Windows.Forms.Label
    Friend WithEvents label257 As System.Windows.Forms.Label
    Friend WithEvents edFFVideoHeight As System.Windows.Forms.TextBox
    Friend WithEvents label258 As System.Windows.Forms.Label
    Friend WithEvents edFFVideoWidth As System.Windows.Forms.TextBox
    Friend WithEvents label259 As System.Windows.Forms.Label
    Friend WithEvents tabPage65 As System.Windows.Forms.TabPage
    Friend WithEvents label261 As System.Windows.Forms.Label
    Friend WithEvents label262 As System.Windows.Forms.Label
    Friend WithEvents label263 As System.Windows.Forms.Label
    Friend WithEvents label264 As System.Windows.Forms.Label
    Friend WithEvents label265 As System.Windows.Forms.Label
    Friend WithEvents label267 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents label181 As System.Windows.Forms.Label
    Friend WithEvents label217 As System.Windows.Forms.Label
    Friend WithEvents label219 As System.Windows.Forms.Label
    Friend WithEvents label220 As System.Windows.Forms.Label
    Friend WithEvents label221 As System.Windows.Forms.Label
    Friend WithEvents label222 As System.Windows.Forms.Label
    Friend WithEvents rbWebMAudioBitrate As System.Windows.Forms.RadioButton
    Friend WithEvents edWebMAudioQuality As System.Windows.Forms.TextBox
    Friend WithEvents label223 As System.Windows.Forms.Label
    Friend WithEvents rbWebMAudioQuality As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents label179 As System.Windows.Forms.Label
    Friend WithEvents label178 As System.Windows.Forms.Label
    Friend WithEvents label173 As System.Windows.Forms.Label
    Friend WithEvents edWebMVideoBitrate As System.Windows.Forms.TextBox
    Friend WithEvents label172 As System.Windows.Forms.Label
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents btChromaKeySelectBGImage As System.Windows.Forms.Button
    Friend WithEvents edChromaKeyImage As System.Windows.Forms.TextBox
    Friend WithEvents label216 As System.Windows.Forms.Label
    Friend WithEvents rbChromaKeyRed As System.Windows.Forms.RadioButton
    Friend WithEvents rbChromaKeyBlue As System.Windows.Forms.RadioButton
    Friend WithEvents rbChromaKeyGreen As System.Windows.Forms.RadioButton
    Friend WithEvents label215 As System.Windows.Forms.Label
    Friend WithEvents tbChromaKeyContrastHigh As System.Windows.Forms.TrackBar
    Friend WithEvents label214 As System.Windows.Forms.Label
    Friend WithEvents tbChromaKeyContrastLow As System.Windows.Forms.TrackBar
    Friend WithEvents label213 As System.Windows.Forms.Label
    Friend WithEvents cbChromaKeyEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl9 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage44 As System.Windows.Forms.TabPage
    Friend WithEvents pbMotionLevel As System.Windows.Forms.ProgressBar
    Friend WithEvents label158 As System.Windows.Forms.Label
    Friend WithEvents mmMotDetMatrix As System.Windows.Forms.TextBox
    Friend WithEvents tabPage45 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents cbMotDetHLColor As System.Windows.Forms.ComboBox
    Friend WithEvents label161 As System.Windows.Forms.Label
    Friend WithEvents label160 As System.Windows.Forms.Label
    Friend WithEvents cbMotDetHLEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents tbMotDetHLThreshold As System.Windows.Forms.TrackBar
    Friend WithEvents btMotDetUpdateSettings As System.Windows.Forms.Button
    Friend WithEvents groupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents edMotDetMatrixHeight As System.Windows.Forms.TextBox
    Friend WithEvents label163 As System.Windows.Forms.Label
    Friend WithEvents edMotDetMatrixWidth As System.Windows.Forms.TextBox
    Friend WithEvents label164 As System.Windows.Forms.Label
    Friend WithEvents groupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents label162 As System.Windows.Forms.Label
    Friend WithEvents tbMotDetDropFramesThreshold As System.Windows.Forms.TrackBar
    Friend WithEvents cbMotDetDropFramesEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents groupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents edMotDetFrameInterval As System.Windows.Forms.TextBox
    Friend WithEvents label159 As System.Windows.Forms.Label
    Friend WithEvents cbCompareGreyscale As System.Windows.Forms.CheckBox
    Friend WithEvents cbCompareBlue As System.Windows.Forms.CheckBox
    Friend WithEvents cbCompareGreen As System.Windows.Forms.CheckBox
    Friend WithEvents cbCompareRed As System.Windows.Forms.CheckBox
    Friend WithEvents cbMotDetEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents linkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents VideoEdit1 As AxTordaRa.AxVFVideoEditX
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents edEncryptionPinCode As System.Windows.Forms.TextBox
    Friend WithEvents label343 As System.Windows.Forms.Label
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents tabControl24 As System.Windows.Forms.TabControl
    Friend WithEvents tabPage89 As System.Windows.Forms.TabPage
    Friend WithEvents groupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents label360 As System.Windows.Forms.Label
    Friend WithEvents label347 As System.Windows.Forms.Label
    Friend WithEvents edH264P As System.Windows.Forms.TextBox
    Friend WithEvents label348 As System.Windows.Forms.Label
    Friend WithEvents edH264IDR As System.Windows.Forms.TextBox
    Friend WithEvents label349 As System.Windows.Forms.Label
    Friend WithEvents groupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents cbH264GOP As System.Windows.Forms.CheckBox
    Friend WithEvents cbH264AutoBitrate As System.Windows.Forms.CheckBox
    Friend WithEvents label350 As System.Windows.Forms.Label
    Friend WithEvents edH264Bitrate As System.Windows.Forms.TextBox
    Friend WithEvents label351 As System.Windows.Forms.Label
    Friend WithEvents groupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents label359 As System.Windows.Forms.Label
    Friend WithEvents label352 As System.Windows.Forms.Label
    Friend WithEvents label353 As System.Windows.Forms.Label
    Friend WithEvents tabPage90 As System.Windows.Forms.TabPage
    Friend WithEvents label354 As System.Windows.Forms.Label
    Friend WithEvents label355 As System.Windows.Forms.Label
    Friend WithEvents label356 As System.Windows.Forms.Label
    Friend WithEvents label357 As System.Windows.Forms.Label
    Friend WithEvents label358 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.flowBottom = New System.Windows.Forms.FlowLayoutPanel()
        Me.btStart = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.mmLog = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VideoEdit1 = New AxTordaRa.AxVFVideoEditX()
        Me.OpenDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me.flowPage1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.flowGroup1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbConvert = New System.Windows.Forms.RadioButton()
        Me.rbPreview = New System.Windows.Forms.RadioButton()
        Me.edOutput = New System.Windows.Forms.TextBox()
        Me.btSelectOutput = New System.Windows.Forms.Button()
        Me.cbOutputVideoFormat = New System.Windows.Forms.ComboBox()
        Me.cbDebugMode = New System.Windows.Forms.CheckBox()
        Me.lbFiles = New System.Windows.Forms.ListBox()
        Me.btAddInputFile = New System.Windows.Forms.Button()
        Me.btClearList = New System.Windows.Forms.Button()
        Me.cbAddFullFile = New System.Windows.Forms.CheckBox()
        Me.edStartTime = New System.Windows.Forms.TextBox()
        Me.edStopTime = New System.Windows.Forms.TextBox()
        Me.cbInsertAfterPreviousFile = New System.Windows.Forms.CheckBox()
        Me.edInsertTime = New System.Windows.Forms.TextBox()
        Me.tbSpeed = New System.Windows.Forms.TrackBar()
        Me.edEncryptionPinCode = New System.Windows.Forms.TextBox()
        Me.cbTransitionName = New System.Windows.Forms.ComboBox()
        Me.lbTransitions = New System.Windows.Forms.ListBox()
        Me.tabPage2 = New System.Windows.Forms.TabPage()
        Me.flowPage2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbResize = New System.Windows.Forms.CheckBox()
        Me.edWidth = New System.Windows.Forms.TextBox()
        Me.edHeight = New System.Windows.Forms.TextBox()
        Me.cbFrameRate = New System.Windows.Forms.ComboBox()
        Me.flowGroup2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbVMR9 = New System.Windows.Forms.RadioButton()
        Me.rbEVR = New System.Windows.Forms.RadioButton()
        Me.rbVR = New System.Windows.Forms.RadioButton()
        Me.rbNone = New System.Windows.Forms.RadioButton()
        Me.cbStretch = New System.Windows.Forms.CheckBox()
        Me.cbScreenFlipHorizontal = New System.Windows.Forms.CheckBox()
        Me.cbScreenFlipVertical = New System.Windows.Forms.CheckBox()
        Me.cbDeinterlaceUseDefault = New System.Windows.Forms.CheckBox()
        Me.cbDeinterlaceModes = New System.Windows.Forms.ComboBox()
        Me.tabPage3 = New System.Windows.Forms.TabPage()
        Me.flowPage3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbVideoCodec = New System.Windows.Forms.ComboBox()
        Me.btVideoSettings = New System.Windows.Forms.Button()
        Me.cbAudioCodec = New System.Windows.Forms.ComboBox()
        Me.btAudioSettings = New System.Windows.Forms.Button()
        Me.cbChannels = New System.Windows.Forms.ComboBox()
        Me.cbBPS = New System.Windows.Forms.ComboBox()
        Me.cbSampleRate = New System.Windows.Forms.ComboBox()
        Me.cbUseLameInAVI = New System.Windows.Forms.CheckBox()
        Me.tabPage4 = New System.Windows.Forms.TabPage()
        Me.flowPage4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.flowGroup3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbWMVInternal9 = New System.Windows.Forms.RadioButton()
        Me.rbWMVInternal8 = New System.Windows.Forms.RadioButton()
        Me.rbWMVExternal = New System.Windows.Forms.RadioButton()
        Me.rbWMVCustom = New System.Windows.Forms.RadioButton()
        Me.cbWMVInternalProfile9 = New System.Windows.Forms.ComboBox()
        Me.cbWMVInternalProfile8 = New System.Windows.Forms.ComboBox()
        Me.edWMVProfile = New System.Windows.Forms.TextBox()
        Me.cbWMVAudioEnabled = New System.Windows.Forms.CheckBox()
        Me.cbWMVAudioMode = New System.Windows.Forms.ComboBox()
        Me.cbWMVAudioCodec = New System.Windows.Forms.ComboBox()
        Me.cbWMVAudioFormat = New System.Windows.Forms.ComboBox()
        Me.edWMVAudioPeakBitrate = New System.Windows.Forms.TextBox()
        Me.cbWMVVideoEnabled = New System.Windows.Forms.CheckBox()
        Me.cbWMVVideoMode = New System.Windows.Forms.ComboBox()
        Me.cbWMVVideoCodec = New System.Windows.Forms.ComboBox()
        Me.edWMVWidth = New System.Windows.Forms.TextBox()
        Me.edWMVHeight = New System.Windows.Forms.TextBox()
        Me.cbWMVSizeSameAsInput = New System.Windows.Forms.CheckBox()
        Me.edWMVFrameRate = New System.Windows.Forms.TextBox()
        Me.edWMVKeyFrameInterval = New System.Windows.Forms.TextBox()
        Me.edWMVVideoBitrate = New System.Windows.Forms.TextBox()
        Me.edWMVVideoQuality = New System.Windows.Forms.TextBox()
        Me.cbWMVTVFormat = New System.Windows.Forms.ComboBox()
        Me.tabPage5 = New System.Windows.Forms.TabPage()
        Me.flowPage5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.flowGroup4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbDVPAL = New System.Windows.Forms.RadioButton()
        Me.rbDVNTSC = New System.Windows.Forms.RadioButton()
        Me.flowGroup5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbDVType1 = New System.Windows.Forms.RadioButton()
        Me.rbDVType2 = New System.Windows.Forms.RadioButton()
        Me.cbDVChannels = New System.Windows.Forms.ComboBox()
        Me.cbDVSampleRate = New System.Windows.Forms.ComboBox()
        Me.tabPage6 = New System.Windows.Forms.TabPage()
        Me.flowPage6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbAudioCodecs2 = New System.Windows.Forms.ComboBox()
        Me.btAudioSettings2 = New System.Windows.Forms.Button()
        Me.cbChannels2 = New System.Windows.Forms.ComboBox()
        Me.cbBPS2 = New System.Windows.Forms.ComboBox()
        Me.cbSampleRate2 = New System.Windows.Forms.ComboBox()
        Me.tabPage7 = New System.Windows.Forms.TabPage()
        Me.flowPage7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbLameCBRBitrate = New System.Windows.Forms.ComboBox()
        Me.cbLameVBRMin = New System.Windows.Forms.ComboBox()
        Me.cbLameVBRMax = New System.Windows.Forms.ComboBox()
        Me.cbLameSampleRate = New System.Windows.Forms.ComboBox()
        Me.tbLameVBRQuality = New System.Windows.Forms.TrackBar()
        Me.tbLameEncodingQuality = New System.Windows.Forms.TrackBar()
        Me.flowGroup6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbLameStandardStereo = New System.Windows.Forms.RadioButton()
        Me.rbLameJointStereo = New System.Windows.Forms.RadioButton()
        Me.rbLameDualChannels = New System.Windows.Forms.RadioButton()
        Me.rbLameMono = New System.Windows.Forms.RadioButton()
        Me.flowGroup7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbLameCBR = New System.Windows.Forms.RadioButton()
        Me.rbLameVBR = New System.Windows.Forms.RadioButton()
        Me.cbLameCopyright = New System.Windows.Forms.CheckBox()
        Me.cbLameOriginal = New System.Windows.Forms.CheckBox()
        Me.cbLameCRCProtected = New System.Windows.Forms.CheckBox()
        Me.cbLameForceMono = New System.Windows.Forms.CheckBox()
        Me.cbLameStrictlyEnforceVBRMinBitrate = New System.Windows.Forms.CheckBox()
        Me.cbLameVoiceEncodingMode = New System.Windows.Forms.CheckBox()
        Me.cbLameKeepAllFrequences = New System.Windows.Forms.CheckBox()
        Me.cbLameStrictISOCompilance = New System.Windows.Forms.CheckBox()
        Me.cbLameDisableShortBlocks = New System.Windows.Forms.CheckBox()
        Me.cbLameEnableXingVBRTag = New System.Windows.Forms.CheckBox()
        Me.cbLameModeFixed = New System.Windows.Forms.CheckBox()
        Me.tabPage8 = New System.Windows.Forms.TabPage()
        Me.flowPage8 = New System.Windows.Forms.FlowLayoutPanel()
        Me.edOGGQuality = New System.Windows.Forms.TextBox()
        Me.cbOGGMinimum = New System.Windows.Forms.ComboBox()
        Me.cbOGGMaximum = New System.Windows.Forms.ComboBox()
        Me.cbOGGAverage = New System.Windows.Forms.ComboBox()
        Me.flowGroup8 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbOGGQuality = New System.Windows.Forms.RadioButton()
        Me.rbOGGBitrate = New System.Windows.Forms.RadioButton()
        Me.edWebMAudioQuality = New System.Windows.Forms.TextBox()
        Me.cbWebMAudioMinimum = New System.Windows.Forms.ComboBox()
        Me.cbWebMAudioMaximum = New System.Windows.Forms.ComboBox()
        Me.cbWebMAudioAverage = New System.Windows.Forms.ComboBox()
        Me.flowGroup9 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbWebMAudioQuality = New System.Windows.Forms.RadioButton()
        Me.rbWebMAudioBitrate = New System.Windows.Forms.RadioButton()
        Me.cbWebMVideoEndUsageMode = New System.Windows.Forms.ComboBox()
        Me.edWebMVideoThreadCount = New System.Windows.Forms.TextBox()
        Me.tabPage9 = New System.Windows.Forms.TabPage()
        Me.flowPage9 = New System.Windows.Forms.FlowLayoutPanel()
        Me.flowGroup10 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbCustomUseVideoCodecsCat = New System.Windows.Forms.RadioButton()
        Me.rbCustomUseDSFiltersCat = New System.Windows.Forms.RadioButton()
        Me.cbCustomVideoCodec = New System.Windows.Forms.ComboBox()
        Me.btCustomVideoCodecSettings = New System.Windows.Forms.Button()
        Me.cbCustomDSFilterV = New System.Windows.Forms.ComboBox()
        Me.btCustomDSFiltersVSettings = New System.Windows.Forms.Button()
        Me.flowGroup11 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbCustomUseAudioCodecsCat = New System.Windows.Forms.RadioButton()
        Me.rbCustomUseDSFiltersCap = New System.Windows.Forms.RadioButton()
        Me.cbCustomAudioCodec = New System.Windows.Forms.ComboBox()
        Me.btCustomAudioCodecSettings = New System.Windows.Forms.Button()
        Me.cbCustomDSFilterA = New System.Windows.Forms.ComboBox()
        Me.btCustomDSFiltersASettings = New System.Windows.Forms.Button()
        Me.cbCustomMuxer = New System.Windows.Forms.ComboBox()
        Me.btCustomMuxerSettings = New System.Windows.Forms.Button()
        Me.cbCustomMuxFilterIsEncoder = New System.Windows.Forms.CheckBox()
        Me.cbUseSpecialFilewriter = New System.Windows.Forms.CheckBox()
        Me.cbCustomFilewriter = New System.Windows.Forms.ComboBox()
        Me.btCustomFilewriterSettings = New System.Windows.Forms.Button()
        Me.tabPage10 = New System.Windows.Forms.TabPage()
        Me.flowPage10 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbFFOutputFormat = New System.Windows.Forms.ComboBox()
        Me.cbFFAspectRatio = New System.Windows.Forms.ComboBox()
        Me.cbFFConstaint = New System.Windows.Forms.ComboBox()
        Me.edFFVideoWidth = New System.Windows.Forms.TextBox()
        Me.edFFVideoHeight = New System.Windows.Forms.TextBox()
        Me.edFFTargetBitrate = New System.Windows.Forms.TextBox()
        Me.edFFVideoBitrateMax = New System.Windows.Forms.TextBox()
        Me.edFFVideoBitrateMin = New System.Windows.Forms.TextBox()
        Me.edFFVBVBufferSize = New System.Windows.Forms.TextBox()
        Me.cbFFAudioChannels = New System.Windows.Forms.ComboBox()
        Me.cbFFAudioSampleRate = New System.Windows.Forms.ComboBox()
        Me.cbFFAudioBitrate = New System.Windows.Forms.ComboBox()
        Me.cbFFVideoInterlace = New System.Windows.Forms.CheckBox()
        Me.tabPage11 = New System.Windows.Forms.TabPage()
        Me.flowPage11 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbH264Profile = New System.Windows.Forms.ComboBox()
        Me.cbH264Level = New System.Windows.Forms.ComboBox()
        Me.cbH264TargetUsage = New System.Windows.Forms.ComboBox()
        Me.cbH264PictureType = New System.Windows.Forms.ComboBox()
        Me.cbH264RateControl = New System.Windows.Forms.ComboBox()
        Me.cbH264MBEncoding = New System.Windows.Forms.ComboBox()
        Me.cbH264GOP = New System.Windows.Forms.CheckBox()
        Me.cbH264AutoBitrate = New System.Windows.Forms.CheckBox()
        Me.edH264IDR = New System.Windows.Forms.TextBox()
        Me.edH264P = New System.Windows.Forms.TextBox()
        Me.edH264Bitrate = New System.Windows.Forms.TextBox()
        Me.cbAACBitrate = New System.Windows.Forms.ComboBox()
        Me.cbAACVersion = New System.Windows.Forms.ComboBox()
        Me.cbAACOutput = New System.Windows.Forms.ComboBox()
        Me.cbAACObjectType = New System.Windows.Forms.ComboBox()
        Me.tabPage12 = New System.Windows.Forms.TabPage()
        Me.flowPage12 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbAudioEffectsEnabled = New System.Windows.Forms.CheckBox()
        Me.cbAudAmplifyEnabled = New System.Windows.Forms.CheckBox()
        Me.tbAudAmplifyAmp = New System.Windows.Forms.TrackBar()
        Me.cbAudEqualizerEnabled = New System.Windows.Forms.CheckBox()
        Me.cbAudEqualizerPreset = New System.Windows.Forms.ComboBox()
        Me.tbAudEq0 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq1 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq2 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq3 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq4 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq5 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq6 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq7 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq8 = New System.Windows.Forms.TrackBar()
        Me.tbAudEq9 = New System.Windows.Forms.TrackBar()
        Me.cbAudDynamicAmplifyEnabled = New System.Windows.Forms.CheckBox()
        Me.tbAudDynAmp = New System.Windows.Forms.TrackBar()
        Me.tbAudAttack = New System.Windows.Forms.TrackBar()
        Me.tbAudRelease = New System.Windows.Forms.TrackBar()
        Me.cbAudEchoEnabled = New System.Windows.Forms.CheckBox()
        Me.tbAudDelay = New System.Windows.Forms.TrackBar()
        Me.tbAudDelayGain = New System.Windows.Forms.TrackBar()
        Me.edAudNumEchos = New System.Windows.Forms.DomainUpDown()
        Me.cbAudKillMain = New System.Windows.Forms.CheckBox()
        Me.cbAudEchoHighPass = New System.Windows.Forms.CheckBox()
        Me.cbAudSound3DEnabled = New System.Windows.Forms.CheckBox()
        Me.tbAud3DSound = New System.Windows.Forms.TrackBar()
        Me.cbAudTrueBassEnabled = New System.Windows.Forms.CheckBox()
        Me.tbAudTrueBass = New System.Windows.Forms.TrackBar()
        Me.tabPage13 = New System.Windows.Forms.TabPage()
        Me.flowPage13 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbEffects = New System.Windows.Forms.CheckBox()
        Me.tbLightness = New System.Windows.Forms.TrackBar()
        Me.tbSaturation = New System.Windows.Forms.TrackBar()
        Me.tbContrast = New System.Windows.Forms.TrackBar()
        Me.tbDarkness = New System.Windows.Forms.TrackBar()
        Me.cbGreyscale = New System.Windows.Forms.CheckBox()
        Me.cbInvert = New System.Windows.Forms.CheckBox()
        Me.cbDeinterlace = New System.Windows.Forms.CheckBox()
        Me.flowGroup12 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbDeintBlendEnabled = New System.Windows.Forms.RadioButton()
        Me.rbDeintCAVTEnabled = New System.Windows.Forms.RadioButton()
        Me.rbDeintTriangleEnabled = New System.Windows.Forms.RadioButton()
        Me.edDeintBlendThreshold1 = New System.Windows.Forms.TextBox()
        Me.edDeintBlendThreshold2 = New System.Windows.Forms.TextBox()
        Me.edDeintBlendConstants1 = New System.Windows.Forms.TextBox()
        Me.edDeintBlendConstants2 = New System.Windows.Forms.TextBox()
        Me.edDeintCAVTThreshold = New System.Windows.Forms.TextBox()
        Me.edDeintTriangleWeight = New System.Windows.Forms.TextBox()
        Me.cbDenoise = New System.Windows.Forms.CheckBox()
        Me.flowGroup13 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbDenoiseCAST = New System.Windows.Forms.RadioButton()
        Me.rbDenoiseMosquito = New System.Windows.Forms.RadioButton()
        Me.tabPage14 = New System.Windows.Forms.TabPage()
        Me.flowPage14 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbGraphicLogo = New System.Windows.Forms.CheckBox()
        Me.cbGraphicLogoShowAlways = New System.Windows.Forms.CheckBox()
        Me.edGraphicLogoFilename = New System.Windows.Forms.TextBox()
        Me.edGraphicLogoLeft = New System.Windows.Forms.TextBox()
        Me.edGraphicLogoTop = New System.Windows.Forms.TextBox()
        Me.edGraphicLogoStartTime = New System.Windows.Forms.TextBox()
        Me.edGraphicLogoStopTime = New System.Windows.Forms.TextBox()
        Me.tbGraphicLogoTransp = New System.Windows.Forms.TrackBar()
        Me.pnGraphicLogoColorKey = New System.Windows.Forms.Panel()
        Me.cbGraphicLogoUseColorKey = New System.Windows.Forms.CheckBox()
        Me.tabPage15 = New System.Windows.Forms.TabPage()
        Me.flowPage15 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbTextLogo = New System.Windows.Forms.CheckBox()
        Me.edTextLogo = New System.Windows.Forms.TextBox()
        Me.edTextLogoLeft = New System.Windows.Forms.TextBox()
        Me.edTextLogoTop = New System.Windows.Forms.TextBox()
        Me.cbTextLogoTranspBG = New System.Windows.Forms.CheckBox()
        Me.pnTextLogoBGColor = New System.Windows.Forms.Panel()
        Me.cbTextLogoVertical = New System.Windows.Forms.CheckBox()
        Me.cbTextLogoRightToLeft = New System.Windows.Forms.CheckBox()
        Me.cbTextLogoAlign = New System.Windows.Forms.ComboBox()
        Me.cbTextLogoAntialiasing = New System.Windows.Forms.ComboBox()
        Me.cbTextLogoDrawMode = New System.Windows.Forms.ComboBox()
        Me.cbTextLogoGradientEnabled = New System.Windows.Forms.CheckBox()
        Me.cbTextLogoGradMode = New System.Windows.Forms.ComboBox()
        Me.pnTextLogoGradColor1 = New System.Windows.Forms.Panel()
        Me.pnTextLogoGradColor2 = New System.Windows.Forms.Panel()
        Me.cbTextLogoUseRect = New System.Windows.Forms.CheckBox()
        Me.edTextLogoWidth = New System.Windows.Forms.TextBox()
        Me.edTextLogoHeight = New System.Windows.Forms.TextBox()
        Me.cbTextLogoEffectrMode = New System.Windows.Forms.ComboBox()
        Me.pnTextLogoInnerColor = New System.Windows.Forms.Panel()
        Me.pnTextLogoOuterColor = New System.Windows.Forms.Panel()
        Me.edTextLogoInnerSize = New System.Windows.Forms.TextBox()
        Me.edTextLogoOuterSize = New System.Windows.Forms.TextBox()
        Me.flowGroup14 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbTextLogoDegree0 = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoDegree90 = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoDegree180 = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoDegree270 = New System.Windows.Forms.RadioButton()
        Me.flowGroup15 = New System.Windows.Forms.FlowLayoutPanel()
        Me.rbTextLogoFlipNone = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoFlipX = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoFlipY = New System.Windows.Forms.RadioButton()
        Me.rbTextLogoFlipXY = New System.Windows.Forms.RadioButton()
        Me.cbTextLogoShapeEnabled = New System.Windows.Forms.CheckBox()
        Me.cbTextLogoShapeType = New System.Windows.Forms.ComboBox()
        Me.edTextLogoShapeLeft = New System.Windows.Forms.TextBox()
        Me.edTextLogoShapeTop = New System.Windows.Forms.TextBox()
        Me.edTextLogoShapeWidth = New System.Windows.Forms.TextBox()
        Me.edTextLogoShapeHeight = New System.Windows.Forms.TextBox()
        Me.pnTextLogoShapeColor = New System.Windows.Forms.Panel()
        Me.tbTextLogoTransp = New System.Windows.Forms.TrackBar()
        Me.btTextLogoUpdateParams = New System.Windows.Forms.Button()
        Me.tabPage1.Text = "Input"
        Me.flowPage1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage1.AutoScroll = True
        Me.tabPage1.Controls.Add(Me.flowPage1)
        Me.tabControl1.Controls.Add(Me.tabPage1)
        Me.flowGroup1.AutoSize = True
        Me.flowGroup1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbConvert.Name = "rbConvert"
        Me.rbConvert.Text = "Convert"
        Me.rbConvert.AutoSize = True
        Me.rbConvert.Checked = True
        Me.flowGroup1.Controls.Add(Me.rbConvert)
        Me.rbPreview.Name = "rbPreview"
        Me.rbPreview.Text = "Join"
        Me.rbPreview.AutoSize = True
        Me.flowGroup1.Controls.Add(Me.rbPreview)
        Me.flowPage1.Controls.Add(Me.flowGroup1)
        Me.flowPage1.SetFlowBreak(Me.flowGroup1, True)
        Me.edOutput.Name = "edOutput"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Output file", .AutoSize = True})
        Me.edOutput.Text = "output.avi"
        Me.edOutput.Width = 200
        Me.flowPage1.Controls.Add(Me.edOutput)
        Me.btSelectOutput.Name = "btSelectOutput"
        Me.btSelectOutput.Text = "..."
        Me.btSelectOutput.AutoSize = True
        Me.flowPage1.Controls.Add(Me.btSelectOutput)
        Me.cbOutputVideoFormat.Name = "cbOutputVideoFormat"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Output format", .AutoSize = True})
        Me.cbOutputVideoFormat.Items.AddRange(New Object() {"AVI", "MKV", "WMV", "DV", "MPEG", "FLV", "MP4 (MPEG-4)", "OGG", "Custom", "WebM", "TS (FFMPEG)", "MP4 (H264)", "MXF"})
        Me.flowPage1.Controls.Add(Me.cbOutputVideoFormat)
        Me.cbDebugMode.Name = "cbDebugMode"
        Me.cbDebugMode.Text = "Debug mode"
        Me.cbDebugMode.AutoSize = True
        Me.flowPage1.Controls.Add(Me.cbDebugMode)
        Me.lbFiles.Name = "lbFiles"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Input files", .AutoSize = True})
        Me.lbFiles.Size = New System.Drawing.Size(300, 80)
        Me.flowPage1.Controls.Add(Me.lbFiles)
        Me.btAddInputFile.Name = "btAddInputFile"
        Me.btAddInputFile.Text = "Add file"
        Me.btAddInputFile.AutoSize = True
        Me.flowPage1.Controls.Add(Me.btAddInputFile)
        Me.btClearList.Name = "btClearList"
        Me.btClearList.Text = "Clear list"
        Me.btClearList.AutoSize = True
        Me.flowPage1.Controls.Add(Me.btClearList)
        Me.cbAddFullFile.Name = "cbAddFullFile"
        Me.cbAddFullFile.Text = "Add full file"
        Me.cbAddFullFile.Checked = True
        Me.cbAddFullFile.AutoSize = True
        Me.flowPage1.Controls.Add(Me.cbAddFullFile)
        Me.edStartTime.Name = "edStartTime"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Start (ms)", .AutoSize = True})
        Me.edStartTime.Text = "0"
        Me.edStartTime.Width = 80
        Me.flowPage1.Controls.Add(Me.edStartTime)
        Me.edStopTime.Name = "edStopTime"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Stop (ms)", .AutoSize = True})
        Me.edStopTime.Text = "5000"
        Me.edStopTime.Width = 80
        Me.flowPage1.Controls.Add(Me.edStopTime)
        Me.cbInsertAfterPreviousFile.Name = "cbInsertAfterPreviousFile"
        Me.cbInsertAfterPreviousFile.Text = "Insert after previous file"
        Me.cbInsertAfterPreviousFile.Checked = True
        Me.cbInsertAfterPreviousFile.AutoSize = True
        Me.flowPage1.Controls.Add(Me.cbInsertAfterPreviousFile)
        Me.edInsertTime.Name = "edInsertTime"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Insert time (ms)", .AutoSize = True})
        Me.edInsertTime.Text = "0"
        Me.edInsertTime.Width = 80
        Me.flowPage1.Controls.Add(Me.edInsertTime)
        Me.tbSpeed.Name = "tbSpeed"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Speed (%)", .AutoSize = True})
        Me.tbSpeed.Minimum = 10
        Me.tbSpeed.Maximum = 400
        Me.tbSpeed.Value = 100
        Me.flowPage1.Controls.Add(Me.tbSpeed)
        Me.edEncryptionPinCode.Name = "edEncryptionPinCode"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Encryption password", .AutoSize = True})
        Me.edEncryptionPinCode.Width = 80
        Me.flowPage1.Controls.Add(Me.edEncryptionPinCode)
        Me.cbTransitionName.Name = "cbTransitionName"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Transition", .AutoSize = True})
        Me.flowPage1.Controls.Add(Me.cbTransitionName)
        Me.lbTransitions.Name = "lbTransitions"
        Me.flowPage1.Controls.Add(New System.Windows.Forms.Label With {.Text = "Transitions", .AutoSize = True})
        Me.lbTransitions.Size = New System.Drawing.Size(300, 80)
        Me.flowPage1.Controls.Add(Me.lbTransitions)
        Me.tabPage2.Text = "Video"
        Me.flowPage2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage2.AutoScroll = True
        Me.tabPage2.Controls.Add(Me.flowPage2)
        Me.tabControl1.Controls.Add(Me.tabPage2)
        Me.cbResize.Name = "cbResize"
        Me.cbResize.Text = "Resize"
        Me.cbResize.AutoSize = True
        Me.flowPage2.Controls.Add(Me.cbResize)
        Me.edWidth.Name = "edWidth"
        Me.flowPage2.Controls.Add(New System.Windows.Forms.Label With {.Text = "Width", .AutoSize = True})
        Me.edWidth.Text = "640"
        Me.edWidth.Width = 80
        Me.flowPage2.Controls.Add(Me.edWidth)
        Me.edHeight.Name = "edHeight"
        Me.flowPage2.Controls.Add(New System.Windows.Forms.Label With {.Text = "Height", .AutoSize = True})
        Me.edHeight.Text = "480"
        Me.edHeight.Width = 80
        Me.flowPage2.Controls.Add(Me.edHeight)
        Me.cbFrameRate.Name = "cbFrameRate"
        Me.flowPage2.Controls.Add(New System.Windows.Forms.Label With {.Text = "Frame rate", .AutoSize = True})
        Me.cbFrameRate.Items.AddRange(New Object() {"5", "10", "12", "15", "20", "23.976", "24", "25", "29.97", "30", "50", "60"})
        Me.cbFrameRate.Text = "25"
        Me.flowPage2.Controls.Add(Me.cbFrameRate)
        Me.flowGroup2.AutoSize = True
        Me.flowGroup2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbVMR9.Name = "rbVMR9"
        Me.rbVMR9.Text = "VMR9"
        Me.rbVMR9.AutoSize = True
        Me.flowGroup2.Controls.Add(Me.rbVMR9)
        Me.rbEVR.Name = "rbEVR"
        Me.rbEVR.Text = "EVR"
        Me.rbEVR.AutoSize = True
        Me.flowGroup2.Controls.Add(Me.rbEVR)
        Me.rbVR.Name = "rbVR"
        Me.rbVR.Text = "Video renderer"
        Me.rbVR.AutoSize = True
        Me.flowGroup2.Controls.Add(Me.rbVR)
        Me.rbNone.Name = "rbNone"
        Me.rbNone.Text = "System default"
        Me.rbNone.AutoSize = True
        Me.flowGroup2.Controls.Add(Me.rbNone)
        Me.flowPage2.Controls.Add(Me.flowGroup2)
        Me.flowPage2.SetFlowBreak(Me.flowGroup2, True)
        Me.cbStretch.Name = "cbStretch"
        Me.cbStretch.Text = "Stretch"
        Me.cbStretch.AutoSize = True
        Me.flowPage2.Controls.Add(Me.cbStretch)
        Me.cbScreenFlipHorizontal.Name = "cbScreenFlipHorizontal"
        Me.cbScreenFlipHorizontal.Text = "Flip horizontal"
        Me.cbScreenFlipHorizontal.AutoSize = True
        Me.flowPage2.Controls.Add(Me.cbScreenFlipHorizontal)
        Me.cbScreenFlipVertical.Name = "cbScreenFlipVertical"
        Me.cbScreenFlipVertical.Text = "Flip vertical"
        Me.cbScreenFlipVertical.AutoSize = True
        Me.flowPage2.Controls.Add(Me.cbScreenFlipVertical)
        Me.cbDeinterlaceUseDefault.Name = "cbDeinterlaceUseDefault"
        Me.cbDeinterlaceUseDefault.Text = "Default deinterlace mode"
        Me.cbDeinterlaceUseDefault.AutoSize = True
        Me.cbDeinterlaceUseDefault.Checked = True
        Me.flowPage2.Controls.Add(Me.cbDeinterlaceUseDefault)
        Me.cbDeinterlaceModes.Name = "cbDeinterlaceModes"
        Me.flowPage2.Controls.Add(New System.Windows.Forms.Label With {.Text = "Deinterlace mode", .AutoSize = True})
        Me.flowPage2.Controls.Add(Me.cbDeinterlaceModes)
        Me.tabPage3.Text = "AVI / MKV"
        Me.flowPage3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage3.AutoScroll = True
        Me.tabPage3.Controls.Add(Me.flowPage3)
        Me.tabControl1.Controls.Add(Me.tabPage3)
        Me.cbVideoCodec.Name = "cbVideoCodec"
        Me.flowPage3.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video codec", .AutoSize = True})
        Me.flowPage3.Controls.Add(Me.cbVideoCodec)
        Me.btVideoSettings.Name = "btVideoSettings"
        Me.btVideoSettings.Text = "Video codec settings"
        Me.btVideoSettings.AutoSize = True
        Me.flowPage3.Controls.Add(Me.btVideoSettings)
        Me.cbAudioCodec.Name = "cbAudioCodec"
        Me.flowPage3.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio codec", .AutoSize = True})
        Me.flowPage3.Controls.Add(Me.cbAudioCodec)
        Me.btAudioSettings.Name = "btAudioSettings"
        Me.btAudioSettings.Text = "Audio codec settings"
        Me.btAudioSettings.AutoSize = True
        Me.flowPage3.Controls.Add(Me.btAudioSettings)
        Me.cbChannels.Name = "cbChannels"
        Me.flowPage3.Controls.Add(New System.Windows.Forms.Label With {.Text = "Channels", .AutoSize = True})
        Me.cbChannels.Items.AddRange(New Object() {"2", "1"})
        Me.cbChannels.Text = "2"
        Me.flowPage3.Controls.Add(Me.cbChannels)
        Me.cbBPS.Name = "cbBPS"
        Me.flowPage3.Controls.Add(New System.Windows.Forms.Label With {.Text = "Bits per sample", .AutoSize = True})
        Me.cbBPS.Items.AddRange(New Object() {"16", "8"})
        Me.cbBPS.Text = "16"
        Me.flowPage3.Controls.Add(Me.cbBPS)
        Me.cbSampleRate.Name = "cbSampleRate"
        Me.flowPage3.Controls.Add(New System.Windows.Forms.Label With {.Text = "Sample rate", .AutoSize = True})
        Me.cbSampleRate.Items.AddRange(New Object() {"44100", "48000", "22050"})
        Me.cbSampleRate.Text = "44100"
        Me.flowPage3.Controls.Add(Me.cbSampleRate)
        Me.cbUseLameInAVI.Name = "cbUseLameInAVI"
        Me.cbUseLameInAVI.Text = "Use LAME in AVI"
        Me.cbUseLameInAVI.AutoSize = True
        Me.flowPage3.Controls.Add(Me.cbUseLameInAVI)
        Me.tabPage4.Text = "WMV"
        Me.flowPage4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage4.AutoScroll = True
        Me.tabPage4.Controls.Add(Me.flowPage4)
        Me.tabControl1.Controls.Add(Me.tabPage4)
        Me.flowGroup3.AutoSize = True
        Me.flowGroup3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbWMVInternal9.Name = "rbWMVInternal9"
        Me.rbWMVInternal9.Text = "V9 profile"
        Me.rbWMVInternal9.AutoSize = True
        Me.rbWMVInternal9.Checked = True
        Me.flowGroup3.Controls.Add(Me.rbWMVInternal9)
        Me.rbWMVInternal8.Name = "rbWMVInternal8"
        Me.rbWMVInternal8.Text = "V8 profile"
        Me.rbWMVInternal8.AutoSize = True
        Me.flowGroup3.Controls.Add(Me.rbWMVInternal8)
        Me.rbWMVExternal.Name = "rbWMVExternal"
        Me.rbWMVExternal.Text = "Profile file"
        Me.rbWMVExternal.AutoSize = True
        Me.flowGroup3.Controls.Add(Me.rbWMVExternal)
        Me.rbWMVCustom.Name = "rbWMVCustom"
        Me.rbWMVCustom.Text = "Custom"
        Me.rbWMVCustom.AutoSize = True
        Me.flowGroup3.Controls.Add(Me.rbWMVCustom)
        Me.flowPage4.Controls.Add(Me.flowGroup3)
        Me.flowPage4.SetFlowBreak(Me.flowGroup3, True)
        Me.cbWMVInternalProfile9.Name = "cbWMVInternalProfile9"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "V9 profile", .AutoSize = True})
        Me.flowPage4.Controls.Add(Me.cbWMVInternalProfile9)
        Me.cbWMVInternalProfile8.Name = "cbWMVInternalProfile8"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "V8 profile", .AutoSize = True})
        Me.flowPage4.Controls.Add(Me.cbWMVInternalProfile8)
        Me.edWMVProfile.Name = "edWMVProfile"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Profile file", .AutoSize = True})
        Me.edWMVProfile.Width = 200
        Me.flowPage4.Controls.Add(Me.edWMVProfile)
        Me.cbWMVAudioEnabled.Name = "cbWMVAudioEnabled"
        Me.cbWMVAudioEnabled.Text = "Audio stream"
        Me.cbWMVAudioEnabled.AutoSize = True
        Me.cbWMVAudioEnabled.Checked = True
        Me.flowPage4.Controls.Add(Me.cbWMVAudioEnabled)
        Me.cbWMVAudioMode.Name = "cbWMVAudioMode"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio mode", .AutoSize = True})
        Me.cbWMVAudioMode.Items.AddRange(New Object() {"CBR", "VBR", "VBR (Peak)", "Quality"})
        Me.flowPage4.Controls.Add(Me.cbWMVAudioMode)
        Me.cbWMVAudioCodec.Name = "cbWMVAudioCodec"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio codec", .AutoSize = True})
        Me.flowPage4.Controls.Add(Me.cbWMVAudioCodec)
        Me.cbWMVAudioFormat.Name = "cbWMVAudioFormat"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio format", .AutoSize = True})
        Me.flowPage4.Controls.Add(Me.cbWMVAudioFormat)
        Me.edWMVAudioPeakBitrate.Name = "edWMVAudioPeakBitrate"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio peak bitrate", .AutoSize = True})
        Me.edWMVAudioPeakBitrate.Text = "128000"
        Me.edWMVAudioPeakBitrate.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVAudioPeakBitrate)
        Me.cbWMVVideoEnabled.Name = "cbWMVVideoEnabled"
        Me.cbWMVVideoEnabled.Text = "Video stream"
        Me.cbWMVVideoEnabled.AutoSize = True
        Me.cbWMVVideoEnabled.Checked = True
        Me.flowPage4.Controls.Add(Me.cbWMVVideoEnabled)
        Me.cbWMVVideoMode.Name = "cbWMVVideoMode"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video mode", .AutoSize = True})
        Me.cbWMVVideoMode.Items.AddRange(New Object() {"CBR", "VBR", "VBR (Peak)", "Quality"})
        Me.flowPage4.Controls.Add(Me.cbWMVVideoMode)
        Me.cbWMVVideoCodec.Name = "cbWMVVideoCodec"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video codec", .AutoSize = True})
        Me.flowPage4.Controls.Add(Me.cbWMVVideoCodec)
        Me.edWMVWidth.Name = "edWMVWidth"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Width", .AutoSize = True})
        Me.edWMVWidth.Text = "640"
        Me.edWMVWidth.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVWidth)
        Me.edWMVHeight.Name = "edWMVHeight"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Height", .AutoSize = True})
        Me.edWMVHeight.Text = "480"
        Me.edWMVHeight.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVHeight)
        Me.cbWMVSizeSameAsInput.Name = "cbWMVSizeSameAsInput"
        Me.cbWMVSizeSameAsInput.Text = "Size as input"
        Me.cbWMVSizeSameAsInput.AutoSize = True
        Me.flowPage4.Controls.Add(Me.cbWMVSizeSameAsInput)
        Me.edWMVFrameRate.Name = "edWMVFrameRate"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Frame rate", .AutoSize = True})
        Me.edWMVFrameRate.Text = "25"
        Me.edWMVFrameRate.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVFrameRate)
        Me.edWMVKeyFrameInterval.Name = "edWMVKeyFrameInterval"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Key frame interval", .AutoSize = True})
        Me.edWMVKeyFrameInterval.Text = "3"
        Me.edWMVKeyFrameInterval.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVKeyFrameInterval)
        Me.edWMVVideoBitrate.Name = "edWMVVideoBitrate"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video bitrate", .AutoSize = True})
        Me.edWMVVideoBitrate.Text = "1000000"
        Me.edWMVVideoBitrate.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVVideoBitrate)
        Me.edWMVVideoQuality.Name = "edWMVVideoQuality"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video quality", .AutoSize = True})
        Me.edWMVVideoQuality.Text = "85"
        Me.edWMVVideoQuality.Width = 80
        Me.flowPage4.Controls.Add(Me.edWMVVideoQuality)
        Me.cbWMVTVFormat.Name = "cbWMVTVFormat"
        Me.flowPage4.Controls.Add(New System.Windows.Forms.Label With {.Text = "TV format", .AutoSize = True})
        Me.cbWMVTVFormat.Items.AddRange(New Object() {"PAL", "NTSC", "Progressive"})
        Me.cbWMVTVFormat.Text = "PAL"
        Me.flowPage4.Controls.Add(Me.cbWMVTVFormat)
        Me.tabPage5.Text = "DV"
        Me.flowPage5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage5.AutoScroll = True
        Me.tabPage5.Controls.Add(Me.flowPage5)
        Me.tabControl1.Controls.Add(Me.tabPage5)
        Me.flowGroup4.AutoSize = True
        Me.flowGroup4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbDVPAL.Name = "rbDVPAL"
        Me.rbDVPAL.Text = "PAL"
        Me.rbDVPAL.AutoSize = True
        Me.rbDVPAL.Checked = True
        Me.flowGroup4.Controls.Add(Me.rbDVPAL)
        Me.rbDVNTSC.Name = "rbDVNTSC"
        Me.rbDVNTSC.Text = "NTSC"
        Me.rbDVNTSC.AutoSize = True
        Me.flowGroup4.Controls.Add(Me.rbDVNTSC)
        Me.flowPage5.Controls.Add(Me.flowGroup4)
        Me.flowPage5.SetFlowBreak(Me.flowGroup4, True)
        Me.flowGroup5.AutoSize = True
        Me.flowGroup5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbDVType1.Name = "rbDVType1"
        Me.rbDVType1.Text = "Type 1"
        Me.rbDVType1.AutoSize = True
        Me.flowGroup5.Controls.Add(Me.rbDVType1)
        Me.rbDVType2.Name = "rbDVType2"
        Me.rbDVType2.Text = "Type 2"
        Me.rbDVType2.AutoSize = True
        Me.rbDVType2.Checked = True
        Me.flowGroup5.Controls.Add(Me.rbDVType2)
        Me.flowPage5.Controls.Add(Me.flowGroup5)
        Me.flowPage5.SetFlowBreak(Me.flowGroup5, True)
        Me.cbDVChannels.Name = "cbDVChannels"
        Me.flowPage5.Controls.Add(New System.Windows.Forms.Label With {.Text = "Channels", .AutoSize = True})
        Me.cbDVChannels.Items.AddRange(New Object() {"2", "1"})
        Me.cbDVChannels.Text = "2"
        Me.flowPage5.Controls.Add(Me.cbDVChannels)
        Me.cbDVSampleRate.Name = "cbDVSampleRate"
        Me.flowPage5.Controls.Add(New System.Windows.Forms.Label With {.Text = "Sample rate", .AutoSize = True})
        Me.cbDVSampleRate.Items.AddRange(New Object() {"48000", "32000"})
        Me.cbDVSampleRate.Text = "48000"
        Me.flowPage5.Controls.Add(Me.cbDVSampleRate)
        Me.tabPage6.Text = "ACM"
        Me.flowPage6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage6.AutoScroll = True
        Me.tabPage6.Controls.Add(Me.flowPage6)
        Me.tabControl1.Controls.Add(Me.tabPage6)
        Me.cbAudioCodecs2.Name = "cbAudioCodecs2"
        Me.flowPage6.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio codec", .AutoSize = True})
        Me.flowPage6.Controls.Add(Me.cbAudioCodecs2)
        Me.btAudioSettings2.Name = "btAudioSettings2"
        Me.btAudioSettings2.Text = "Audio codec settings"
        Me.btAudioSettings2.AutoSize = True
        Me.flowPage6.Controls.Add(Me.btAudioSettings2)
        Me.cbChannels2.Name = "cbChannels2"
        Me.flowPage6.Controls.Add(New System.Windows.Forms.Label With {.Text = "Channels", .AutoSize = True})
        Me.cbChannels2.Items.AddRange(New Object() {"2", "1"})
        Me.cbChannels2.Text = "2"
        Me.flowPage6.Controls.Add(Me.cbChannels2)
        Me.cbBPS2.Name = "cbBPS2"
        Me.flowPage6.Controls.Add(New System.Windows.Forms.Label With {.Text = "Bits per sample", .AutoSize = True})
        Me.cbBPS2.Items.AddRange(New Object() {"16", "8"})
        Me.cbBPS2.Text = "16"
        Me.flowPage6.Controls.Add(Me.cbBPS2)
        Me.cbSampleRate2.Name = "cbSampleRate2"
        Me.flowPage6.Controls.Add(New System.Windows.Forms.Label With {.Text = "Sample rate", .AutoSize = True})
        Me.cbSampleRate2.Items.AddRange(New Object() {"44100", "48000", "22050"})
        Me.cbSampleRate2.Text = "44100"
        Me.flowPage6.Controls.Add(Me.cbSampleRate2)
        Me.tabPage7.Text = "MP3"
        Me.flowPage7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage7.AutoScroll = True
        Me.tabPage7.Controls.Add(Me.flowPage7)
        Me.tabControl1.Controls.Add(Me.tabPage7)
        Me.cbLameCBRBitrate.Name = "cbLameCBRBitrate"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "CBR bitrate", .AutoSize = True})
        Me.cbLameCBRBitrate.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbLameCBRBitrate.Text = "128"
        Me.flowPage7.Controls.Add(Me.cbLameCBRBitrate)
        Me.cbLameVBRMin.Name = "cbLameVBRMin"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "VBR minimum", .AutoSize = True})
        Me.cbLameVBRMin.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbLameVBRMin.Text = "96"
        Me.flowPage7.Controls.Add(Me.cbLameVBRMin)
        Me.cbLameVBRMax.Name = "cbLameVBRMax"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "VBR maximum", .AutoSize = True})
        Me.cbLameVBRMax.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbLameVBRMax.Text = "192"
        Me.flowPage7.Controls.Add(Me.cbLameVBRMax)
        Me.cbLameSampleRate.Name = "cbLameSampleRate"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "Sample rate", .AutoSize = True})
        Me.cbLameSampleRate.Items.AddRange(New Object() {"44100", "48000", "32000", "22050"})
        Me.cbLameSampleRate.Text = "44100"
        Me.flowPage7.Controls.Add(Me.cbLameSampleRate)
        Me.tbLameVBRQuality.Name = "tbLameVBRQuality"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "VBR quality", .AutoSize = True})
        Me.tbLameVBRQuality.Minimum = 0
        Me.tbLameVBRQuality.Maximum = 9
        Me.tbLameVBRQuality.Value = 5
        Me.flowPage7.Controls.Add(Me.tbLameVBRQuality)
        Me.tbLameEncodingQuality.Name = "tbLameEncodingQuality"
        Me.flowPage7.Controls.Add(New System.Windows.Forms.Label With {.Text = "Encoding quality", .AutoSize = True})
        Me.tbLameEncodingQuality.Minimum = 0
        Me.tbLameEncodingQuality.Maximum = 9
        Me.tbLameEncodingQuality.Value = 5
        Me.flowPage7.Controls.Add(Me.tbLameEncodingQuality)
        Me.flowGroup6.AutoSize = True
        Me.flowGroup6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbLameStandardStereo.Name = "rbLameStandardStereo"
        Me.rbLameStandardStereo.Text = "Stereo"
        Me.rbLameStandardStereo.AutoSize = True
        Me.rbLameStandardStereo.Checked = True
        Me.flowGroup6.Controls.Add(Me.rbLameStandardStereo)
        Me.rbLameJointStereo.Name = "rbLameJointStereo"
        Me.rbLameJointStereo.Text = "Joint stereo"
        Me.rbLameJointStereo.AutoSize = True
        Me.flowGroup6.Controls.Add(Me.rbLameJointStereo)
        Me.rbLameDualChannels.Name = "rbLameDualChannels"
        Me.rbLameDualChannels.Text = "Dual channels"
        Me.rbLameDualChannels.AutoSize = True
        Me.flowGroup6.Controls.Add(Me.rbLameDualChannels)
        Me.rbLameMono.Name = "rbLameMono"
        Me.rbLameMono.Text = "Mono"
        Me.rbLameMono.AutoSize = True
        Me.flowGroup6.Controls.Add(Me.rbLameMono)
        Me.flowPage7.Controls.Add(Me.flowGroup6)
        Me.flowPage7.SetFlowBreak(Me.flowGroup6, True)
        Me.flowGroup7.AutoSize = True
        Me.flowGroup7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbLameCBR.Name = "rbLameCBR"
        Me.rbLameCBR.Text = "CBR"
        Me.rbLameCBR.AutoSize = True
        Me.rbLameCBR.Checked = True
        Me.flowGroup7.Controls.Add(Me.rbLameCBR)
        Me.rbLameVBR.Name = "rbLameVBR"
        Me.rbLameVBR.Text = "VBR"
        Me.rbLameVBR.AutoSize = True
        Me.flowGroup7.Controls.Add(Me.rbLameVBR)
        Me.flowPage7.Controls.Add(Me.flowGroup7)
        Me.flowPage7.SetFlowBreak(Me.flowGroup7, True)
        Me.cbLameCopyright.Name = "cbLameCopyright"
        Me.cbLameCopyright.Text = "Copyright"
        Me.cbLameCopyright.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameCopyright)
        Me.cbLameOriginal.Name = "cbLameOriginal"
        Me.cbLameOriginal.Text = "Original"
        Me.cbLameOriginal.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameOriginal)
        Me.cbLameCRCProtected.Name = "cbLameCRCProtected"
        Me.cbLameCRCProtected.Text = "CRC protected"
        Me.cbLameCRCProtected.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameCRCProtected)
        Me.cbLameForceMono.Name = "cbLameForceMono"
        Me.cbLameForceMono.Text = "Force mono"
        Me.cbLameForceMono.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameForceMono)
        Me.cbLameStrictlyEnforceVBRMinBitrate.Name = "cbLameStrictlyEnforceVBRMinBitrate"
        Me.cbLameStrictlyEnforceVBRMinBitrate.Text = "Strictly enforce VBR minimum"
        Me.cbLameStrictlyEnforceVBRMinBitrate.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameStrictlyEnforceVBRMinBitrate)
        Me.cbLameVoiceEncodingMode.Name = "cbLameVoiceEncodingMode"
        Me.cbLameVoiceEncodingMode.Text = "Voice encoding"
        Me.cbLameVoiceEncodingMode.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameVoiceEncodingMode)
        Me.cbLameKeepAllFrequences.Name = "cbLameKeepAllFrequences"
        Me.cbLameKeepAllFrequences.Text = "Keep all frequencies"
        Me.cbLameKeepAllFrequences.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameKeepAllFrequences)
        Me.cbLameStrictISOCompilance.Name = "cbLameStrictISOCompilance"
        Me.cbLameStrictISOCompilance.Text = "Strict ISO compliance"
        Me.cbLameStrictISOCompilance.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameStrictISOCompilance)
        Me.cbLameDisableShortBlocks.Name = "cbLameDisableShortBlocks"
        Me.cbLameDisableShortBlocks.Text = "Disable short blocks"
        Me.cbLameDisableShortBlocks.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameDisableShortBlocks)
        Me.cbLameEnableXingVBRTag.Name = "cbLameEnableXingVBRTag"
        Me.cbLameEnableXingVBRTag.Text = "Xing VBR tag"
        Me.cbLameEnableXingVBRTag.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameEnableXingVBRTag)
        Me.cbLameModeFixed.Name = "cbLameModeFixed"
        Me.cbLameModeFixed.Text = "Mode fixed"
        Me.cbLameModeFixed.AutoSize = True
        Me.flowPage7.Controls.Add(Me.cbLameModeFixed)
        Me.tabPage8.Text = "OGG / WebM"
        Me.flowPage8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage8.AutoScroll = True
        Me.tabPage8.Controls.Add(Me.flowPage8)
        Me.tabControl1.Controls.Add(Me.tabPage8)
        Me.edOGGQuality.Name = "edOGGQuality"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "OGG quality", .AutoSize = True})
        Me.edOGGQuality.Text = "80"
        Me.edOGGQuality.Width = 80
        Me.flowPage8.Controls.Add(Me.edOGGQuality)
        Me.cbOGGMinimum.Name = "cbOGGMinimum"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "OGG minimum", .AutoSize = True})
        Me.cbOGGMinimum.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbOGGMinimum.Text = "64"
        Me.flowPage8.Controls.Add(Me.cbOGGMinimum)
        Me.cbOGGMaximum.Name = "cbOGGMaximum"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "OGG maximum", .AutoSize = True})
        Me.cbOGGMaximum.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbOGGMaximum.Text = "192"
        Me.flowPage8.Controls.Add(Me.cbOGGMaximum)
        Me.cbOGGAverage.Name = "cbOGGAverage"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "OGG average", .AutoSize = True})
        Me.cbOGGAverage.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbOGGAverage.Text = "128"
        Me.flowPage8.Controls.Add(Me.cbOGGAverage)
        Me.flowGroup8.AutoSize = True
        Me.flowGroup8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbOGGQuality.Name = "rbOGGQuality"
        Me.rbOGGQuality.Text = "OGG by quality"
        Me.rbOGGQuality.AutoSize = True
        Me.rbOGGQuality.Checked = True
        Me.flowGroup8.Controls.Add(Me.rbOGGQuality)
        Me.rbOGGBitrate.Name = "rbOGGBitrate"
        Me.rbOGGBitrate.Text = "OGG by bitrate"
        Me.rbOGGBitrate.AutoSize = True
        Me.flowGroup8.Controls.Add(Me.rbOGGBitrate)
        Me.flowPage8.Controls.Add(Me.flowGroup8)
        Me.flowPage8.SetFlowBreak(Me.flowGroup8, True)
        Me.edWebMAudioQuality.Name = "edWebMAudioQuality"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM audio quality", .AutoSize = True})
        Me.edWebMAudioQuality.Text = "80"
        Me.edWebMAudioQuality.Width = 80
        Me.flowPage8.Controls.Add(Me.edWebMAudioQuality)
        Me.cbWebMAudioMinimum.Name = "cbWebMAudioMinimum"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM minimum", .AutoSize = True})
        Me.cbWebMAudioMinimum.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbWebMAudioMinimum.Text = "64"
        Me.flowPage8.Controls.Add(Me.cbWebMAudioMinimum)
        Me.cbWebMAudioMaximum.Name = "cbWebMAudioMaximum"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM maximum", .AutoSize = True})
        Me.cbWebMAudioMaximum.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbWebMAudioMaximum.Text = "192"
        Me.flowPage8.Controls.Add(Me.cbWebMAudioMaximum)
        Me.cbWebMAudioAverage.Name = "cbWebMAudioAverage"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM average", .AutoSize = True})
        Me.cbWebMAudioAverage.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbWebMAudioAverage.Text = "128"
        Me.flowPage8.Controls.Add(Me.cbWebMAudioAverage)
        Me.flowGroup9.AutoSize = True
        Me.flowGroup9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbWebMAudioQuality.Name = "rbWebMAudioQuality"
        Me.rbWebMAudioQuality.Text = "WebM by quality"
        Me.rbWebMAudioQuality.AutoSize = True
        Me.rbWebMAudioQuality.Checked = True
        Me.flowGroup9.Controls.Add(Me.rbWebMAudioQuality)
        Me.rbWebMAudioBitrate.Name = "rbWebMAudioBitrate"
        Me.rbWebMAudioBitrate.Text = "WebM by bitrate"
        Me.rbWebMAudioBitrate.AutoSize = True
        Me.flowGroup9.Controls.Add(Me.rbWebMAudioBitrate)
        Me.flowPage8.Controls.Add(Me.flowGroup9)
        Me.flowPage8.SetFlowBreak(Me.flowGroup9, True)
        Me.cbWebMVideoEndUsageMode.Name = "cbWebMVideoEndUsageMode"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM video end usage", .AutoSize = True})
        Me.cbWebMVideoEndUsageMode.Items.AddRange(New Object() {"VBR", "CBR"})
        Me.cbWebMVideoEndUsageMode.Text = "VBR"
        Me.flowPage8.Controls.Add(Me.cbWebMVideoEndUsageMode)
        Me.edWebMVideoThreadCount.Name = "edWebMVideoThreadCount"
        Me.flowPage8.Controls.Add(New System.Windows.Forms.Label With {.Text = "WebM threads", .AutoSize = True})
        Me.edWebMVideoThreadCount.Text = "1"
        Me.edWebMVideoThreadCount.Width = 80
        Me.flowPage8.Controls.Add(Me.edWebMVideoThreadCount)
        Me.tabPage9.Text = "Custom"
        Me.flowPage9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage9.AutoScroll = True
        Me.tabPage9.Controls.Add(Me.flowPage9)
        Me.tabControl1.Controls.Add(Me.tabPage9)
        Me.flowGroup10.AutoSize = True
        Me.flowGroup10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbCustomUseVideoCodecsCat.Name = "rbCustomUseVideoCodecsCat"
        Me.rbCustomUseVideoCodecsCat.Text = "Video codec"
        Me.rbCustomUseVideoCodecsCat.AutoSize = True
        Me.rbCustomUseVideoCodecsCat.Checked = True
        Me.flowGroup10.Controls.Add(Me.rbCustomUseVideoCodecsCat)
        Me.rbCustomUseDSFiltersCat.Name = "rbCustomUseDSFiltersCat"
        Me.rbCustomUseDSFiltersCat.Text = "Video filter"
        Me.rbCustomUseDSFiltersCat.AutoSize = True
        Me.flowGroup10.Controls.Add(Me.rbCustomUseDSFiltersCat)
        Me.flowPage9.Controls.Add(Me.flowGroup10)
        Me.flowPage9.SetFlowBreak(Me.flowGroup10, True)
        Me.cbCustomVideoCodec.Name = "cbCustomVideoCodec"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video codec", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomVideoCodec)
        Me.btCustomVideoCodecSettings.Name = "btCustomVideoCodecSettings"
        Me.btCustomVideoCodecSettings.Text = "Settings"
        Me.btCustomVideoCodecSettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomVideoCodecSettings)
        Me.cbCustomDSFilterV.Name = "cbCustomDSFilterV"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "Video filter", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomDSFilterV)
        Me.btCustomDSFiltersVSettings.Name = "btCustomDSFiltersVSettings"
        Me.btCustomDSFiltersVSettings.Text = "Settings"
        Me.btCustomDSFiltersVSettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomDSFiltersVSettings)
        Me.flowGroup11.AutoSize = True
        Me.flowGroup11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbCustomUseAudioCodecsCat.Name = "rbCustomUseAudioCodecsCat"
        Me.rbCustomUseAudioCodecsCat.Text = "Audio codec"
        Me.rbCustomUseAudioCodecsCat.AutoSize = True
        Me.rbCustomUseAudioCodecsCat.Checked = True
        Me.flowGroup11.Controls.Add(Me.rbCustomUseAudioCodecsCat)
        Me.rbCustomUseDSFiltersCap.Name = "rbCustomUseDSFiltersCap"
        Me.rbCustomUseDSFiltersCap.Text = "Audio filter"
        Me.rbCustomUseDSFiltersCap.AutoSize = True
        Me.flowGroup11.Controls.Add(Me.rbCustomUseDSFiltersCap)
        Me.flowPage9.Controls.Add(Me.flowGroup11)
        Me.flowPage9.SetFlowBreak(Me.flowGroup11, True)
        Me.cbCustomAudioCodec.Name = "cbCustomAudioCodec"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio codec", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomAudioCodec)
        Me.btCustomAudioCodecSettings.Name = "btCustomAudioCodecSettings"
        Me.btCustomAudioCodecSettings.Text = "Settings"
        Me.btCustomAudioCodecSettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomAudioCodecSettings)
        Me.cbCustomDSFilterA.Name = "cbCustomDSFilterA"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio filter", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomDSFilterA)
        Me.btCustomDSFiltersASettings.Name = "btCustomDSFiltersASettings"
        Me.btCustomDSFiltersASettings.Text = "Settings"
        Me.btCustomDSFiltersASettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomDSFiltersASettings)
        Me.cbCustomMuxer.Name = "cbCustomMuxer"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "Muxer", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomMuxer)
        Me.btCustomMuxerSettings.Name = "btCustomMuxerSettings"
        Me.btCustomMuxerSettings.Text = "Settings"
        Me.btCustomMuxerSettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomMuxerSettings)
        Me.cbCustomMuxFilterIsEncoder.Name = "cbCustomMuxFilterIsEncoder"
        Me.cbCustomMuxFilterIsEncoder.Text = "Muxer is encoder"
        Me.cbCustomMuxFilterIsEncoder.AutoSize = True
        Me.flowPage9.Controls.Add(Me.cbCustomMuxFilterIsEncoder)
        Me.cbUseSpecialFilewriter.Name = "cbUseSpecialFilewriter"
        Me.cbUseSpecialFilewriter.Text = "Special file writer"
        Me.cbUseSpecialFilewriter.AutoSize = True
        Me.flowPage9.Controls.Add(Me.cbUseSpecialFilewriter)
        Me.cbCustomFilewriter.Name = "cbCustomFilewriter"
        Me.flowPage9.Controls.Add(New System.Windows.Forms.Label With {.Text = "File writer", .AutoSize = True})
        Me.flowPage9.Controls.Add(Me.cbCustomFilewriter)
        Me.btCustomFilewriterSettings.Name = "btCustomFilewriterSettings"
        Me.btCustomFilewriterSettings.Text = "Settings"
        Me.btCustomFilewriterSettings.AutoSize = True
        Me.flowPage9.Controls.Add(Me.btCustomFilewriterSettings)
        Me.tabPage10.Text = "FFMPEG"
        Me.flowPage10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage10.AutoScroll = True
        Me.tabPage10.Controls.Add(Me.flowPage10)
        Me.tabControl1.Controls.Add(Me.tabPage10)
        Me.cbFFOutputFormat.Name = "cbFFOutputFormat"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Format", .AutoSize = True})
        Me.cbFFOutputFormat.Items.AddRange(New Object() {"MKV", "MP4", "FLV", "TS", "WebM", "AVI", "OGV", "MOV"})
        Me.flowPage10.Controls.Add(Me.cbFFOutputFormat)
        Me.cbFFAspectRatio.Name = "cbFFAspectRatio"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Aspect ratio", .AutoSize = True})
        Me.cbFFAspectRatio.Items.AddRange(New Object() {"Default", "1:1", "4:3", "16:9"})
        Me.cbFFAspectRatio.Text = "Default"
        Me.flowPage10.Controls.Add(Me.cbFFAspectRatio)
        Me.cbFFConstaint.Name = "cbFFConstaint"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "TV system", .AutoSize = True})
        Me.cbFFConstaint.Items.AddRange(New Object() {"Custom", "PAL", "NTSC", "FILM"})
        Me.flowPage10.Controls.Add(Me.cbFFConstaint)
        Me.edFFVideoWidth.Name = "edFFVideoWidth"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Width", .AutoSize = True})
        Me.edFFVideoWidth.Text = "640"
        Me.edFFVideoWidth.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFVideoWidth)
        Me.edFFVideoHeight.Name = "edFFVideoHeight"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Height", .AutoSize = True})
        Me.edFFVideoHeight.Text = "480"
        Me.edFFVideoHeight.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFVideoHeight)
        Me.edFFTargetBitrate.Name = "edFFTargetBitrate"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Bitrate (kbps)", .AutoSize = True})
        Me.edFFTargetBitrate.Text = "2000"
        Me.edFFTargetBitrate.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFTargetBitrate)
        Me.edFFVideoBitrateMax.Name = "edFFVideoBitrateMax"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Maximum bitrate (kbps)", .AutoSize = True})
        Me.edFFVideoBitrateMax.Text = "3000"
        Me.edFFVideoBitrateMax.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFVideoBitrateMax)
        Me.edFFVideoBitrateMin.Name = "edFFVideoBitrateMin"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Minimum bitrate (kbps)", .AutoSize = True})
        Me.edFFVideoBitrateMin.Text = "1000"
        Me.edFFVideoBitrateMin.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFVideoBitrateMin)
        Me.edFFVBVBufferSize.Name = "edFFVBVBufferSize"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "VBV buffer size", .AutoSize = True})
        Me.edFFVBVBufferSize.Text = "0"
        Me.edFFVBVBufferSize.Width = 80
        Me.flowPage10.Controls.Add(Me.edFFVBVBufferSize)
        Me.cbFFAudioChannels.Name = "cbFFAudioChannels"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio channels", .AutoSize = True})
        Me.cbFFAudioChannels.Items.AddRange(New Object() {"1", "2"})
        Me.cbFFAudioChannels.Text = "2"
        Me.flowPage10.Controls.Add(Me.cbFFAudioChannels)
        Me.cbFFAudioSampleRate.Name = "cbFFAudioSampleRate"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio sample rate", .AutoSize = True})
        Me.cbFFAudioSampleRate.Items.AddRange(New Object() {"22050", "44100", "48000"})
        Me.cbFFAudioSampleRate.Text = "44100"
        Me.flowPage10.Controls.Add(Me.cbFFAudioSampleRate)
        Me.cbFFAudioBitrate.Name = "cbFFAudioBitrate"
        Me.flowPage10.Controls.Add(New System.Windows.Forms.Label With {.Text = "Audio bitrate (kbps)", .AutoSize = True})
        Me.cbFFAudioBitrate.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbFFAudioBitrate.Text = "128"
        Me.flowPage10.Controls.Add(Me.cbFFAudioBitrate)
        Me.cbFFVideoInterlace.Name = "cbFFVideoInterlace"
        Me.cbFFVideoInterlace.Text = "Interlace"
        Me.cbFFVideoInterlace.AutoSize = True
        Me.flowPage10.Controls.Add(Me.cbFFVideoInterlace)
        Me.tabPage11.Text = "MP4"
        Me.flowPage11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage11.AutoScroll = True
        Me.tabPage11.Controls.Add(Me.flowPage11)
        Me.tabControl1.Controls.Add(Me.tabPage11)
        Me.cbH264Profile.Name = "cbH264Profile"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Profile", .AutoSize = True})
        Me.cbH264Profile.Items.AddRange(New Object() {"None", "Baseline", "Extended", "Main", "High", "High 4:4:4"})
        Me.flowPage11.Controls.Add(Me.cbH264Profile)
        Me.cbH264Level.Name = "cbH264Level"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Level", .AutoSize = True})
        Me.cbH264Level.Items.AddRange(New Object() {"None", "1", "1b", "1.1", "1.2", "1.3", "2", "2.1", "2.2", "3", "3.1", "3.2", "4", "4.1", "4.2", "5"})
        Me.flowPage11.Controls.Add(Me.cbH264Level)
        Me.cbH264TargetUsage.Name = "cbH264TargetUsage"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Target usage", .AutoSize = True})
        Me.cbH264TargetUsage.Items.AddRange(New Object() {"Best", "Balance", "Fast", "Fastest"})
        Me.flowPage11.Controls.Add(Me.cbH264TargetUsage)
        Me.cbH264PictureType.Name = "cbH264PictureType"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Picture type", .AutoSize = True})
        Me.cbH264PictureType.Items.AddRange(New Object() {"Frame", "Field top", "Field bottom", "Field both"})
        Me.flowPage11.Controls.Add(Me.cbH264PictureType)
        Me.cbH264RateControl.Name = "cbH264RateControl"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Rate control", .AutoSize = True})
        Me.cbH264RateControl.Items.AddRange(New Object() {"CBR", "VBR"})
        Me.cbH264RateControl.Text = "CBR"
        Me.flowPage11.Controls.Add(Me.cbH264RateControl)
        Me.cbH264MBEncoding.Name = "cbH264MBEncoding"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "MB encoding", .AutoSize = True})
        Me.cbH264MBEncoding.Items.AddRange(New Object() {"CAVLC", "CABAC"})
        Me.cbH264MBEncoding.Text = "CAVLC"
        Me.flowPage11.Controls.Add(Me.cbH264MBEncoding)
        Me.cbH264GOP.Name = "cbH264GOP"
        Me.cbH264GOP.Text = "GOP"
        Me.cbH264GOP.AutoSize = True
        Me.flowPage11.Controls.Add(Me.cbH264GOP)
        Me.cbH264AutoBitrate.Name = "cbH264AutoBitrate"
        Me.cbH264AutoBitrate.Text = "Auto bitrate"
        Me.cbH264AutoBitrate.AutoSize = True
        Me.cbH264AutoBitrate.Checked = True
        Me.flowPage11.Controls.Add(Me.cbH264AutoBitrate)
        Me.edH264IDR.Name = "edH264IDR"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "IDR period", .AutoSize = True})
        Me.edH264IDR.Text = "15"
        Me.edH264IDR.Width = 80
        Me.flowPage11.Controls.Add(Me.edH264IDR)
        Me.edH264P.Name = "edH264P"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "P period", .AutoSize = True})
        Me.edH264P.Text = "3"
        Me.edH264P.Width = 80
        Me.flowPage11.Controls.Add(Me.edH264P)
        Me.edH264Bitrate.Name = "edH264Bitrate"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "Bitrate", .AutoSize = True})
        Me.edH264Bitrate.Text = "2000"
        Me.edH264Bitrate.Width = 80
        Me.flowPage11.Controls.Add(Me.edH264Bitrate)
        Me.cbAACBitrate.Name = "cbAACBitrate"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "AAC bitrate", .AutoSize = True})
        Me.cbAACBitrate.Items.AddRange(New Object() {"32", "40", "48", "56", "64", "80", "96", "112", "128", "160", "192", "224", "256", "320"})
        Me.cbAACBitrate.Text = "128"
        Me.flowPage11.Controls.Add(Me.cbAACBitrate)
        Me.cbAACVersion.Name = "cbAACVersion"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "AAC version", .AutoSize = True})
        Me.cbAACVersion.Items.AddRange(New Object() {"MPEG-4", "MPEG-2"})
        Me.cbAACVersion.Text = "MPEG-4"
        Me.flowPage11.Controls.Add(Me.cbAACVersion)
        Me.cbAACOutput.Name = "cbAACOutput"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "AAC output", .AutoSize = True})
        Me.cbAACOutput.Items.AddRange(New Object() {"RAW", "ADTS"})
        Me.cbAACOutput.Text = "RAW"
        Me.flowPage11.Controls.Add(Me.cbAACOutput)
        Me.cbAACObjectType.Name = "cbAACObjectType"
        Me.flowPage11.Controls.Add(New System.Windows.Forms.Label With {.Text = "AAC object type", .AutoSize = True})
        Me.cbAACObjectType.Items.AddRange(New Object() {"Main", "Low complexity", "SSR", "LTP"})
        Me.cbAACObjectType.Text = "Low complexity"
        Me.flowPage11.Controls.Add(Me.cbAACObjectType)
        Me.tabPage12.Text = "Audio effects"
        Me.flowPage12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage12.AutoScroll = True
        Me.tabPage12.Controls.Add(Me.flowPage12)
        Me.tabControl1.Controls.Add(Me.tabPage12)
        Me.cbAudioEffectsEnabled.Name = "cbAudioEffectsEnabled"
        Me.cbAudioEffectsEnabled.Text = "Audio effects"
        Me.cbAudioEffectsEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudioEffectsEnabled)
        Me.cbAudAmplifyEnabled.Name = "cbAudAmplifyEnabled"
        Me.cbAudAmplifyEnabled.Text = "Amplify"
        Me.cbAudAmplifyEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudAmplifyEnabled)
        Me.tbAudAmplifyAmp.Name = "tbAudAmplifyAmp"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Amplification", .AutoSize = True})
        Me.tbAudAmplifyAmp.Minimum = 0
        Me.tbAudAmplifyAmp.Maximum = 400
        Me.tbAudAmplifyAmp.Value = 100
        Me.flowPage12.Controls.Add(Me.tbAudAmplifyAmp)
        Me.cbAudEqualizerEnabled.Name = "cbAudEqualizerEnabled"
        Me.cbAudEqualizerEnabled.Text = "Equalizer"
        Me.cbAudEqualizerEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudEqualizerEnabled)
        Me.cbAudEqualizerPreset.Name = "cbAudEqualizerPreset"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Equalizer preset", .AutoSize = True})
        Me.flowPage12.Controls.Add(Me.cbAudEqualizerPreset)
        Me.tbAudEq0.Name = "tbAudEq0"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 0", .AutoSize = True})
        Me.tbAudEq0.Minimum = -100
        Me.tbAudEq0.Maximum = 100
        Me.tbAudEq0.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq0)
        Me.tbAudEq1.Name = "tbAudEq1"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 1", .AutoSize = True})
        Me.tbAudEq1.Minimum = -100
        Me.tbAudEq1.Maximum = 100
        Me.tbAudEq1.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq1)
        Me.tbAudEq2.Name = "tbAudEq2"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 2", .AutoSize = True})
        Me.tbAudEq2.Minimum = -100
        Me.tbAudEq2.Maximum = 100
        Me.tbAudEq2.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq2)
        Me.tbAudEq3.Name = "tbAudEq3"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 3", .AutoSize = True})
        Me.tbAudEq3.Minimum = -100
        Me.tbAudEq3.Maximum = 100
        Me.tbAudEq3.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq3)
        Me.tbAudEq4.Name = "tbAudEq4"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 4", .AutoSize = True})
        Me.tbAudEq4.Minimum = -100
        Me.tbAudEq4.Maximum = 100
        Me.tbAudEq4.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq4)
        Me.tbAudEq5.Name = "tbAudEq5"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 5", .AutoSize = True})
        Me.tbAudEq5.Minimum = -100
        Me.tbAudEq5.Maximum = 100
        Me.tbAudEq5.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq5)
        Me.tbAudEq6.Name = "tbAudEq6"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 6", .AutoSize = True})
        Me.tbAudEq6.Minimum = -100
        Me.tbAudEq6.Maximum = 100
        Me.tbAudEq6.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq6)
        Me.tbAudEq7.Name = "tbAudEq7"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 7", .AutoSize = True})
        Me.tbAudEq7.Minimum = -100
        Me.tbAudEq7.Maximum = 100
        Me.tbAudEq7.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq7)
        Me.tbAudEq8.Name = "tbAudEq8"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 8", .AutoSize = True})
        Me.tbAudEq8.Minimum = -100
        Me.tbAudEq8.Maximum = 100
        Me.tbAudEq8.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq8)
        Me.tbAudEq9.Name = "tbAudEq9"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Band 9", .AutoSize = True})
        Me.tbAudEq9.Minimum = -100
        Me.tbAudEq9.Maximum = 100
        Me.tbAudEq9.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudEq9)
        Me.cbAudDynamicAmplifyEnabled.Name = "cbAudDynamicAmplifyEnabled"
        Me.cbAudDynamicAmplifyEnabled.Text = "Dynamic amplify"
        Me.cbAudDynamicAmplifyEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudDynamicAmplifyEnabled)
        Me.tbAudDynAmp.Name = "tbAudDynAmp"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Maximum amplification", .AutoSize = True})
        Me.tbAudDynAmp.Minimum = 0
        Me.tbAudDynAmp.Maximum = 10000
        Me.tbAudDynAmp.Value = 1000
        Me.flowPage12.Controls.Add(Me.tbAudDynAmp)
        Me.tbAudAttack.Name = "tbAudAttack"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Attack time", .AutoSize = True})
        Me.tbAudAttack.Minimum = 0
        Me.tbAudAttack.Maximum = 100
        Me.tbAudAttack.Value = 10
        Me.flowPage12.Controls.Add(Me.tbAudAttack)
        Me.tbAudRelease.Name = "tbAudRelease"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Release time", .AutoSize = True})
        Me.tbAudRelease.Minimum = 0
        Me.tbAudRelease.Maximum = 1000
        Me.tbAudRelease.Value = 100
        Me.flowPage12.Controls.Add(Me.tbAudRelease)
        Me.cbAudEchoEnabled.Name = "cbAudEchoEnabled"
        Me.cbAudEchoEnabled.Text = "Echo"
        Me.cbAudEchoEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudEchoEnabled)
        Me.tbAudDelay.Name = "tbAudDelay"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Delay", .AutoSize = True})
        Me.tbAudDelay.Minimum = 0
        Me.tbAudDelay.Maximum = 1000
        Me.tbAudDelay.Value = 200
        Me.flowPage12.Controls.Add(Me.tbAudDelay)
        Me.tbAudDelayGain.Name = "tbAudDelayGain"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Delay gain", .AutoSize = True})
        Me.tbAudDelayGain.Minimum = 0
        Me.tbAudDelayGain.Maximum = 100
        Me.tbAudDelayGain.Value = 50
        Me.flowPage12.Controls.Add(Me.tbAudDelayGain)
        Me.edAudNumEchos.Name = "edAudNumEchos"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Number of echoes", .AutoSize = True})
        Me.edAudNumEchos.Text = "1"
        Me.edAudNumEchos.Width = 80
        Me.flowPage12.Controls.Add(Me.edAudNumEchos)
        Me.cbAudKillMain.Name = "cbAudKillMain"
        Me.cbAudKillMain.Text = "Kill main"
        Me.cbAudKillMain.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudKillMain)
        Me.cbAudEchoHighPass.Name = "cbAudEchoHighPass"
        Me.cbAudEchoHighPass.Text = "High pass"
        Me.cbAudEchoHighPass.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudEchoHighPass)
        Me.cbAudSound3DEnabled.Name = "cbAudSound3DEnabled"
        Me.cbAudSound3DEnabled.Text = "3D sound"
        Me.cbAudSound3DEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudSound3DEnabled)
        Me.tbAud3DSound.Name = "tbAud3DSound"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "3D amount", .AutoSize = True})
        Me.tbAud3DSound.Minimum = 0
        Me.tbAud3DSound.Maximum = 1000
        Me.tbAud3DSound.Value = 500
        Me.flowPage12.Controls.Add(Me.tbAud3DSound)
        Me.cbAudTrueBassEnabled.Name = "cbAudTrueBassEnabled"
        Me.cbAudTrueBassEnabled.Text = "True bass"
        Me.cbAudTrueBassEnabled.AutoSize = True
        Me.flowPage12.Controls.Add(Me.cbAudTrueBassEnabled)
        Me.tbAudTrueBass.Name = "tbAudTrueBass"
        Me.flowPage12.Controls.Add(New System.Windows.Forms.Label With {.Text = "Bass volume", .AutoSize = True})
        Me.tbAudTrueBass.Minimum = 0
        Me.tbAudTrueBass.Maximum = 10000
        Me.tbAudTrueBass.Value = 0
        Me.flowPage12.Controls.Add(Me.tbAudTrueBass)
        Me.tabPage13.Text = "Video effects"
        Me.flowPage13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage13.AutoScroll = True
        Me.tabPage13.Controls.Add(Me.flowPage13)
        Me.tabControl1.Controls.Add(Me.tabPage13)
        Me.cbEffects.Name = "cbEffects"
        Me.cbEffects.Text = "Video effects"
        Me.cbEffects.AutoSize = True
        Me.flowPage13.Controls.Add(Me.cbEffects)
        Me.tbLightness.Name = "tbLightness"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Lightness", .AutoSize = True})
        Me.tbLightness.Minimum = 0
        Me.tbLightness.Maximum = 255
        Me.tbLightness.Value = 0
        Me.flowPage13.Controls.Add(Me.tbLightness)
        Me.tbSaturation.Name = "tbSaturation"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Saturation", .AutoSize = True})
        Me.tbSaturation.Minimum = 0
        Me.tbSaturation.Maximum = 255
        Me.tbSaturation.Value = 255
        Me.flowPage13.Controls.Add(Me.tbSaturation)
        Me.tbContrast.Name = "tbContrast"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Contrast", .AutoSize = True})
        Me.tbContrast.Minimum = 0
        Me.tbContrast.Maximum = 255
        Me.tbContrast.Value = 0
        Me.flowPage13.Controls.Add(Me.tbContrast)
        Me.tbDarkness.Name = "tbDarkness"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Darkness", .AutoSize = True})
        Me.tbDarkness.Minimum = 0
        Me.tbDarkness.Maximum = 255
        Me.tbDarkness.Value = 0
        Me.flowPage13.Controls.Add(Me.tbDarkness)
        Me.cbGreyscale.Name = "cbGreyscale"
        Me.cbGreyscale.Text = "Greyscale"
        Me.cbGreyscale.AutoSize = True
        Me.flowPage13.Controls.Add(Me.cbGreyscale)
        Me.cbInvert.Name = "cbInvert"
        Me.cbInvert.Text = "Invert"
        Me.cbInvert.AutoSize = True
        Me.flowPage13.Controls.Add(Me.cbInvert)
        Me.cbDeinterlace.Name = "cbDeinterlace"
        Me.cbDeinterlace.Text = "Deinterlace"
        Me.cbDeinterlace.AutoSize = True
        Me.flowPage13.Controls.Add(Me.cbDeinterlace)
        Me.flowGroup12.AutoSize = True
        Me.flowGroup12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbDeintBlendEnabled.Name = "rbDeintBlendEnabled"
        Me.rbDeintBlendEnabled.Text = "Blend"
        Me.rbDeintBlendEnabled.AutoSize = True
        Me.rbDeintBlendEnabled.Checked = True
        Me.flowGroup12.Controls.Add(Me.rbDeintBlendEnabled)
        Me.rbDeintCAVTEnabled.Name = "rbDeintCAVTEnabled"
        Me.rbDeintCAVTEnabled.Text = "CAVT"
        Me.rbDeintCAVTEnabled.AutoSize = True
        Me.flowGroup12.Controls.Add(Me.rbDeintCAVTEnabled)
        Me.rbDeintTriangleEnabled.Name = "rbDeintTriangleEnabled"
        Me.rbDeintTriangleEnabled.Text = "Triangle"
        Me.rbDeintTriangleEnabled.AutoSize = True
        Me.flowGroup12.Controls.Add(Me.rbDeintTriangleEnabled)
        Me.flowPage13.Controls.Add(Me.flowGroup12)
        Me.flowPage13.SetFlowBreak(Me.flowGroup12, True)
        Me.edDeintBlendThreshold1.Name = "edDeintBlendThreshold1"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Blend threshold 1", .AutoSize = True})
        Me.edDeintBlendThreshold1.Text = "5"
        Me.edDeintBlendThreshold1.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintBlendThreshold1)
        Me.edDeintBlendThreshold2.Name = "edDeintBlendThreshold2"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Blend threshold 2", .AutoSize = True})
        Me.edDeintBlendThreshold2.Text = "9"
        Me.edDeintBlendThreshold2.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintBlendThreshold2)
        Me.edDeintBlendConstants1.Name = "edDeintBlendConstants1"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Blend constant 1 (tenths)", .AutoSize = True})
        Me.edDeintBlendConstants1.Text = "3"
        Me.edDeintBlendConstants1.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintBlendConstants1)
        Me.edDeintBlendConstants2.Name = "edDeintBlendConstants2"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Blend constant 2 (tenths)", .AutoSize = True})
        Me.edDeintBlendConstants2.Text = "6"
        Me.edDeintBlendConstants2.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintBlendConstants2)
        Me.edDeintCAVTThreshold.Name = "edDeintCAVTThreshold"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "CAVT threshold", .AutoSize = True})
        Me.edDeintCAVTThreshold.Text = "20"
        Me.edDeintCAVTThreshold.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintCAVTThreshold)
        Me.edDeintTriangleWeight.Name = "edDeintTriangleWeight"
        Me.flowPage13.Controls.Add(New System.Windows.Forms.Label With {.Text = "Triangle weight", .AutoSize = True})
        Me.edDeintTriangleWeight.Text = "180"
        Me.edDeintTriangleWeight.Width = 80
        Me.flowPage13.Controls.Add(Me.edDeintTriangleWeight)
        Me.cbDenoise.Name = "cbDenoise"
        Me.cbDenoise.Text = "Denoise"
        Me.cbDenoise.AutoSize = True
        Me.flowPage13.Controls.Add(Me.cbDenoise)
        Me.flowGroup13.AutoSize = True
        Me.flowGroup13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbDenoiseCAST.Name = "rbDenoiseCAST"
        Me.rbDenoiseCAST.Text = "CAST"
        Me.rbDenoiseCAST.AutoSize = True
        Me.rbDenoiseCAST.Checked = True
        Me.flowGroup13.Controls.Add(Me.rbDenoiseCAST)
        Me.rbDenoiseMosquito.Name = "rbDenoiseMosquito"
        Me.rbDenoiseMosquito.Text = "Mosquito"
        Me.rbDenoiseMosquito.AutoSize = True
        Me.flowGroup13.Controls.Add(Me.rbDenoiseMosquito)
        Me.flowPage13.Controls.Add(Me.flowGroup13)
        Me.flowPage13.SetFlowBreak(Me.flowGroup13, True)
        Me.tabPage14.Text = "Logo"
        Me.flowPage14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage14.AutoScroll = True
        Me.tabPage14.Controls.Add(Me.flowPage14)
        Me.tabControl1.Controls.Add(Me.tabPage14)
        Me.cbGraphicLogo.Name = "cbGraphicLogo"
        Me.cbGraphicLogo.Text = "Picture logo"
        Me.cbGraphicLogo.AutoSize = True
        Me.flowPage14.Controls.Add(Me.cbGraphicLogo)
        Me.cbGraphicLogoShowAlways.Name = "cbGraphicLogoShowAlways"
        Me.cbGraphicLogoShowAlways.Text = "Show always"
        Me.cbGraphicLogoShowAlways.AutoSize = True
        Me.cbGraphicLogoShowAlways.Checked = True
        Me.flowPage14.Controls.Add(Me.cbGraphicLogoShowAlways)
        Me.edGraphicLogoFilename.Name = "edGraphicLogoFilename"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Picture file", .AutoSize = True})
        Me.edGraphicLogoFilename.Width = 200
        Me.flowPage14.Controls.Add(Me.edGraphicLogoFilename)
        Me.edGraphicLogoLeft.Name = "edGraphicLogoLeft"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Left", .AutoSize = True})
        Me.edGraphicLogoLeft.Text = "0"
        Me.edGraphicLogoLeft.Width = 80
        Me.flowPage14.Controls.Add(Me.edGraphicLogoLeft)
        Me.edGraphicLogoTop.Name = "edGraphicLogoTop"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Top", .AutoSize = True})
        Me.edGraphicLogoTop.Text = "0"
        Me.edGraphicLogoTop.Width = 80
        Me.flowPage14.Controls.Add(Me.edGraphicLogoTop)
        Me.edGraphicLogoStartTime.Name = "edGraphicLogoStartTime"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Start (ms)", .AutoSize = True})
        Me.edGraphicLogoStartTime.Text = "0"
        Me.edGraphicLogoStartTime.Width = 80
        Me.flowPage14.Controls.Add(Me.edGraphicLogoStartTime)
        Me.edGraphicLogoStopTime.Name = "edGraphicLogoStopTime"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Stop (ms)", .AutoSize = True})
        Me.edGraphicLogoStopTime.Text = "5000"
        Me.edGraphicLogoStopTime.Width = 80
        Me.flowPage14.Controls.Add(Me.edGraphicLogoStopTime)
        Me.tbGraphicLogoTransp.Name = "tbGraphicLogoTransp"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Transparency", .AutoSize = True})
        Me.tbGraphicLogoTransp.Minimum = 0
        Me.tbGraphicLogoTransp.Maximum = 255
        Me.tbGraphicLogoTransp.Value = 255
        Me.flowPage14.Controls.Add(Me.tbGraphicLogoTransp)
        Me.pnGraphicLogoColorKey.Name = "pnGraphicLogoColorKey"
        Me.flowPage14.Controls.Add(New System.Windows.Forms.Label With {.Text = "Color key", .AutoSize = True})
        Me.pnGraphicLogoColorKey.BackColor = System.Drawing.Color.Black
        Me.pnGraphicLogoColorKey.Size = New System.Drawing.Size(24, 24)
        Me.flowPage14.Controls.Add(Me.pnGraphicLogoColorKey)
        Me.cbGraphicLogoUseColorKey.Name = "cbGraphicLogoUseColorKey"
        Me.cbGraphicLogoUseColorKey.Text = "Use color key"
        Me.cbGraphicLogoUseColorKey.AutoSize = True
        Me.flowPage14.Controls.Add(Me.cbGraphicLogoUseColorKey)
        Me.tabPage15.Text = "Text logo"
        Me.flowPage15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowPage15.AutoScroll = True
        Me.tabPage15.Controls.Add(Me.flowPage15)
        Me.tabControl1.Controls.Add(Me.tabPage15)
        Me.cbTextLogo.Name = "cbTextLogo"
        Me.cbTextLogo.Text = "Text logo"
        Me.cbTextLogo.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogo)
        Me.edTextLogo.Name = "edTextLogo"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Text", .AutoSize = True})
        Me.edTextLogo.Text = "Hello"
        Me.edTextLogo.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogo)
        Me.edTextLogoLeft.Name = "edTextLogoLeft"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Left", .AutoSize = True})
        Me.edTextLogoLeft.Text = "10"
        Me.edTextLogoLeft.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoLeft)
        Me.edTextLogoTop.Name = "edTextLogoTop"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Top", .AutoSize = True})
        Me.edTextLogoTop.Text = "10"
        Me.edTextLogoTop.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoTop)
        Me.cbTextLogoTranspBG.Name = "cbTextLogoTranspBG"
        Me.cbTextLogoTranspBG.Text = "Transparent background"
        Me.cbTextLogoTranspBG.AutoSize = True
        Me.cbTextLogoTranspBG.Checked = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoTranspBG)
        Me.pnTextLogoBGColor.Name = "pnTextLogoBGColor"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Background", .AutoSize = True})
        Me.pnTextLogoBGColor.BackColor = System.Drawing.Color.Black
        Me.pnTextLogoBGColor.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoBGColor)
        Me.cbTextLogoVertical.Name = "cbTextLogoVertical"
        Me.cbTextLogoVertical.Text = "Vertical"
        Me.cbTextLogoVertical.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoVertical)
        Me.cbTextLogoRightToLeft.Name = "cbTextLogoRightToLeft"
        Me.cbTextLogoRightToLeft.Text = "Right to left"
        Me.cbTextLogoRightToLeft.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoRightToLeft)
        Me.cbTextLogoAlign.Name = "cbTextLogoAlign"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Align", .AutoSize = True})
        Me.cbTextLogoAlign.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbTextLogoAlign.Text = "Left"
        Me.flowPage15.Controls.Add(Me.cbTextLogoAlign)
        Me.cbTextLogoAntialiasing.Name = "cbTextLogoAntialiasing"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Antialiasing", .AutoSize = True})
        Me.cbTextLogoAntialiasing.Items.AddRange(New Object() {"System default", "Single bit per pixel", "Antialias", "Clear type"})
        Me.cbTextLogoAntialiasing.Text = "System default"
        Me.flowPage15.Controls.Add(Me.cbTextLogoAntialiasing)
        Me.cbTextLogoDrawMode.Name = "cbTextLogoDrawMode"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Draw mode", .AutoSize = True})
        Me.cbTextLogoDrawMode.Items.AddRange(New Object() {"Normal", "Outline", "Filled"})
        Me.cbTextLogoDrawMode.Text = "Normal"
        Me.flowPage15.Controls.Add(Me.cbTextLogoDrawMode)
        Me.cbTextLogoGradientEnabled.Name = "cbTextLogoGradientEnabled"
        Me.cbTextLogoGradientEnabled.Text = "Gradient"
        Me.cbTextLogoGradientEnabled.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoGradientEnabled)
        Me.cbTextLogoGradMode.Name = "cbTextLogoGradMode"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Gradient mode", .AutoSize = True})
        Me.cbTextLogoGradMode.Items.AddRange(New Object() {"Horizontal", "Vertical", "Forward diagonal", "Backward diagonal"})
        Me.cbTextLogoGradMode.Text = "Horizontal"
        Me.flowPage15.Controls.Add(Me.cbTextLogoGradMode)
        Me.pnTextLogoGradColor1.Name = "pnTextLogoGradColor1"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Gradient color 1", .AutoSize = True})
        Me.pnTextLogoGradColor1.BackColor = System.Drawing.Color.Red
        Me.pnTextLogoGradColor1.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoGradColor1)
        Me.pnTextLogoGradColor2.Name = "pnTextLogoGradColor2"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Gradient color 2", .AutoSize = True})
        Me.pnTextLogoGradColor2.BackColor = System.Drawing.Color.Blue
        Me.pnTextLogoGradColor2.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoGradColor2)
        Me.cbTextLogoUseRect.Name = "cbTextLogoUseRect"
        Me.cbTextLogoUseRect.Text = "Fit in rectangle"
        Me.cbTextLogoUseRect.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoUseRect)
        Me.edTextLogoWidth.Name = "edTextLogoWidth"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Width", .AutoSize = True})
        Me.edTextLogoWidth.Text = "200"
        Me.edTextLogoWidth.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoWidth)
        Me.edTextLogoHeight.Name = "edTextLogoHeight"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Height", .AutoSize = True})
        Me.edTextLogoHeight.Text = "50"
        Me.edTextLogoHeight.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoHeight)
        Me.cbTextLogoEffectrMode.Name = "cbTextLogoEffectrMode"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Effect", .AutoSize = True})
        Me.cbTextLogoEffectrMode.Items.AddRange(New Object() {"None", "Outline", "Shadow"})
        Me.cbTextLogoEffectrMode.Text = "None"
        Me.flowPage15.Controls.Add(Me.cbTextLogoEffectrMode)
        Me.pnTextLogoInnerColor.Name = "pnTextLogoInnerColor"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Inner color", .AutoSize = True})
        Me.pnTextLogoInnerColor.BackColor = System.Drawing.Color.Yellow
        Me.pnTextLogoInnerColor.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoInnerColor)
        Me.pnTextLogoOuterColor.Name = "pnTextLogoOuterColor"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Outer color", .AutoSize = True})
        Me.pnTextLogoOuterColor.BackColor = System.Drawing.Color.Black
        Me.pnTextLogoOuterColor.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoOuterColor)
        Me.edTextLogoInnerSize.Name = "edTextLogoInnerSize"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Inner size", .AutoSize = True})
        Me.edTextLogoInnerSize.Text = "1"
        Me.edTextLogoInnerSize.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoInnerSize)
        Me.edTextLogoOuterSize.Name = "edTextLogoOuterSize"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Outer size", .AutoSize = True})
        Me.edTextLogoOuterSize.Text = "1"
        Me.edTextLogoOuterSize.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoOuterSize)
        Me.flowGroup14.AutoSize = True
        Me.flowGroup14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbTextLogoDegree0.Name = "rbTextLogoDegree0"
        Me.rbTextLogoDegree0.Text = "0°"
        Me.rbTextLogoDegree0.AutoSize = True
        Me.rbTextLogoDegree0.Checked = True
        Me.flowGroup14.Controls.Add(Me.rbTextLogoDegree0)
        Me.rbTextLogoDegree90.Name = "rbTextLogoDegree90"
        Me.rbTextLogoDegree90.Text = "90°"
        Me.rbTextLogoDegree90.AutoSize = True
        Me.flowGroup14.Controls.Add(Me.rbTextLogoDegree90)
        Me.rbTextLogoDegree180.Name = "rbTextLogoDegree180"
        Me.rbTextLogoDegree180.Text = "180°"
        Me.rbTextLogoDegree180.AutoSize = True
        Me.flowGroup14.Controls.Add(Me.rbTextLogoDegree180)
        Me.rbTextLogoDegree270.Name = "rbTextLogoDegree270"
        Me.rbTextLogoDegree270.Text = "270°"
        Me.rbTextLogoDegree270.AutoSize = True
        Me.flowGroup14.Controls.Add(Me.rbTextLogoDegree270)
        Me.flowPage15.Controls.Add(Me.flowGroup14)
        Me.flowPage15.SetFlowBreak(Me.flowGroup14, True)
        Me.flowGroup15.AutoSize = True
        Me.flowGroup15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rbTextLogoFlipNone.Name = "rbTextLogoFlipNone"
        Me.rbTextLogoFlipNone.Text = "No flip"
        Me.rbTextLogoFlipNone.AutoSize = True
        Me.rbTextLogoFlipNone.Checked = True
        Me.flowGroup15.Controls.Add(Me.rbTextLogoFlipNone)
        Me.rbTextLogoFlipX.Name = "rbTextLogoFlipX"
        Me.rbTextLogoFlipX.Text = "Flip X"
        Me.rbTextLogoFlipX.AutoSize = True
        Me.flowGroup15.Controls.Add(Me.rbTextLogoFlipX)
        Me.rbTextLogoFlipY.Name = "rbTextLogoFlipY"
        Me.rbTextLogoFlipY.Text = "Flip Y"
        Me.rbTextLogoFlipY.AutoSize = True
        Me.flowGroup15.Controls.Add(Me.rbTextLogoFlipY)
        Me.rbTextLogoFlipXY.Name = "rbTextLogoFlipXY"
        Me.rbTextLogoFlipXY.Text = "Flip X and Y"
        Me.rbTextLogoFlipXY.AutoSize = True
        Me.flowGroup15.Controls.Add(Me.rbTextLogoFlipXY)
        Me.flowPage15.Controls.Add(Me.flowGroup15)
        Me.flowPage15.SetFlowBreak(Me.flowGroup15, True)
        Me.cbTextLogoShapeEnabled.Name = "cbTextLogoShapeEnabled"
        Me.cbTextLogoShapeEnabled.Text = "Shape"
        Me.cbTextLogoShapeEnabled.AutoSize = True
        Me.flowPage15.Controls.Add(Me.cbTextLogoShapeEnabled)
        Me.cbTextLogoShapeType.Name = "cbTextLogoShapeType"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape type", .AutoSize = True})
        Me.cbTextLogoShapeType.Items.AddRange(New Object() {"Rectangle", "Ellipse"})
        Me.cbTextLogoShapeType.Text = "Rectangle"
        Me.flowPage15.Controls.Add(Me.cbTextLogoShapeType)
        Me.edTextLogoShapeLeft.Name = "edTextLogoShapeLeft"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape left", .AutoSize = True})
        Me.edTextLogoShapeLeft.Text = "0"
        Me.edTextLogoShapeLeft.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoShapeLeft)
        Me.edTextLogoShapeTop.Name = "edTextLogoShapeTop"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape top", .AutoSize = True})
        Me.edTextLogoShapeTop.Text = "0"
        Me.edTextLogoShapeTop.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoShapeTop)
        Me.edTextLogoShapeWidth.Name = "edTextLogoShapeWidth"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape width", .AutoSize = True})
        Me.edTextLogoShapeWidth.Text = "100"
        Me.edTextLogoShapeWidth.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoShapeWidth)
        Me.edTextLogoShapeHeight.Name = "edTextLogoShapeHeight"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape height", .AutoSize = True})
        Me.edTextLogoShapeHeight.Text = "50"
        Me.edTextLogoShapeHeight.Width = 80
        Me.flowPage15.Controls.Add(Me.edTextLogoShapeHeight)
        Me.pnTextLogoShapeColor.Name = "pnTextLogoShapeColor"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Shape color", .AutoSize = True})
        Me.pnTextLogoShapeColor.BackColor = System.Drawing.Color.White
        Me.pnTextLogoShapeColor.Size = New System.Drawing.Size(24, 24)
        Me.flowPage15.Controls.Add(Me.pnTextLogoShapeColor)
        Me.tbTextLogoTransp.Name = "tbTextLogoTransp"
        Me.flowPage15.Controls.Add(New System.Windows.Forms.Label With {.Text = "Transparency", .AutoSize = True})
        Me.tbTextLogoTransp.Minimum = 0
        Me.tbTextLogoTransp.Maximum = 255
        Me.tbTextLogoTransp.Value = 255
        Me.flowPage15.Controls.Add(Me.tbTextLogoTransp)
        Me.btTextLogoUpdateParams.Name = "btTextLogoUpdateParams"
        Me.btTextLogoUpdateParams.Text = "Update text logo"
        Me.btTextLogoUpdateParams.AutoSize = True
        Me.flowPage15.Controls.Add(Me.btTextLogoUpdateParams)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flowBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.flowBottom.Height = 90
        Me.btStart.Name = "btStart"
        Me.btStart.Text = "Start"
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Width = 200
        Me.mmLog.Name = "mmLog"
        Me.mmLog.Multiline = True
        Me.mmLog.Size = New System.Drawing.Size(400, 80)
        Me.flowBottom.Controls.AddRange(New System.Windows.Forms.Control() {Me.btStart, Me.ProgressBar1, Me.mmLog})
        Me.VideoEdit1.Name = "VideoEdit1"
        Me.VideoEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Width = 320
        Me.Panel1.Controls.Add(Me.VideoEdit1)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.flowBottom)
        Me.Name = "Form1"
        Me.Text = "Video Edit VB.Net Demo"
    End Sub

    Friend WithEvents flowPage1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage8 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup8 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup9 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage9 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup10 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup11 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage10 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage11 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage12 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage13 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup12 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup13 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage14 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowPage15 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup14 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowGroup15 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents flowBottom As System.Windows.Forms.FlowLayoutPanel
End Class
