' Declares part of Form1: the fields for the form's audio effect controls (equalizer, dynamic
' amplify, echo, 3D sound, true bass) and its video display options (deinterlacing, flipping,
' stretching, renderer choice). Every field is declared WithEvents, so any Form1 procedure whose
' Handles clause names one of them is wired to that control's events automatically. Assigning a
' new control to a field moves the wiring to the new control. Each field holds only a control
' reference and is Nothing until something assigns it, so its events cannot fire before then.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Audio
    Private WithEvents label236 As System.Windows.Forms.Label
    Private WithEvents label235 As System.Windows.Forms.Label
    Private WithEvents label234 As System.Windows.Forms.Label
    Private WithEvents label233 As System.Windows.Forms.Label
    Private WithEvents label232 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ten equalizer track bars, suffixed 9 down to 0; the order of field declarations has no
    ''' effect on how the controls are laid out or indexed, so any band numbering lives only in the
    ''' names and in code that uses them.
    ''' </summary>
    Private WithEvents tbAudEq9 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq8 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq7 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq6 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq5 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq4 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq3 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq2 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq1 As System.Windows.Forms.TrackBar
    Private WithEvents tbAudEq0 As System.Windows.Forms.TrackBar
    Private WithEvents cbAudEqualizerEnabled As System.Windows.Forms.CheckBox
    Private WithEvents tabPage73 As System.Windows.Forms.TabPage
    Private WithEvents tbAudRelease As System.Windows.Forms.TrackBar
    Private WithEvents label248 As System.Windows.Forms.Label
    Private WithEvents label249 As System.Windows.Forms.Label
    Private WithEvents label246 As System.Windows.Forms.Label
    Private WithEvents tbAudAttack As System.Windows.Forms.TrackBar
    Private WithEvents label247 As System.Windows.Forms.Label
    Private WithEvents label244 As System.Windows.Forms.Label
    Private WithEvents tbAudDynAmp As System.Windows.Forms.TrackBar
    Private WithEvents label245 As System.Windows.Forms.Label
    Private WithEvents cbAudDynamicAmplifyEnabled As System.Windows.Forms.CheckBox
    Private WithEvents tabPage74 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A DomainUpDown holds its entries as text items and has no numeric Value, so a count of
    ''' echoes has to be parsed from its Text or looked up by SelectedIndex.
    ''' </summary>
    Private WithEvents edAudNumEchos As System.Windows.Forms.DomainUpDown
    Private WithEvents label252 As System.Windows.Forms.Label
    Private WithEvents cbAudEchoHighPass As System.Windows.Forms.CheckBox
    Private WithEvents cbAudKillMain As System.Windows.Forms.CheckBox
    Private WithEvents tbAudDelayGain As System.Windows.Forms.TrackBar
    Private WithEvents label250 As System.Windows.Forms.Label
    Private WithEvents tbAudDelay As System.Windows.Forms.TrackBar
    Private WithEvents label251 As System.Windows.Forms.Label
    Private WithEvents cbAudEchoEnabled As System.Windows.Forms.CheckBox
    Private WithEvents tabPage75 As System.Windows.Forms.TabPage
    Private WithEvents tbAud3DSound As System.Windows.Forms.TrackBar
    Private WithEvents label253 As System.Windows.Forms.Label
    Private WithEvents cbAudSound3DEnabled As System.Windows.Forms.CheckBox
    Private WithEvents tabPage76 As System.Windows.Forms.TabPage
    Private WithEvents tbAudTrueBass As System.Windows.Forms.TrackBar
    Private WithEvents label254 As System.Windows.Forms.Label
    Private WithEvents cbAudTrueBassEnabled As System.Windows.Forms.CheckBox
    Private WithEvents cbAudioEffectsEnabled As System.Windows.Forms.CheckBox
    Private WithEvents tabPage2 As System.Windows.Forms.TabPage
    Private WithEvents groupBox14 As System.Windows.Forms.GroupBox
    Private WithEvents cbDeinterlaceUseDefault As System.Windows.Forms.CheckBox
    Private WithEvents cbDeinterlaceModes As System.Windows.Forms.ComboBox
    Private WithEvents cbScreenFlipVertical As System.Windows.Forms.CheckBox
    Private WithEvents cbScreenFlipHorizontal As System.Windows.Forms.CheckBox
    Private WithEvents cbStretch As System.Windows.Forms.CheckBox
    Private WithEvents groupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons that share a container uncheck one another automatically. CheckedChanged then
    ''' fires on both the button being cleared and the one being set, so handlers should test
    ''' Checked before acting.
    ''' </summary>
    Private WithEvents rbNone As System.Windows.Forms.RadioButton
    Private WithEvents rbEVR As System.Windows.Forms.RadioButton
    Private WithEvents rbVMR9 As System.Windows.Forms.RadioButton
End Class
