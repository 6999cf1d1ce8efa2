Option Strict On
Option Explicit On


Friend NotInheritable Class MainSettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property cmbPortNamesText() As String
        Get
            Return CType(Me("cmbPortNamesText"), String)
        End Get
        Set(ByVal value As String)
            Me("cmbPortNamesText") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property cmbBaudRateText() As String
        Get
            Return CType(Me("cmbBaudRateText"), String)
        End Get
        Set(ByVal value As String)
            Me("cmbBaudRateText") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property ConnectionOn() As Boolean
        Get
            Return CType(Me("ConnectionOn"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ConnectionOn") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property chkInternalSRAMChecked() As Boolean
        Get
            Return CType(Me("chkInternalSRAMChecked"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("chkInternalSRAMChecked") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property radDecChecked() As Boolean
        Get
            Return CType(Me("radDecChecked"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("radDecChecked") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property radHexChecked() As Boolean
        Get
            Return CType(Me("radHexChecked"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("radHexChecked") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute()> _
    Public Property radBinChecked() As Boolean
        Get
            Return CType(Me("radBinChecked"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("radBinChecked") = value
        End Set
    End Property
End Class
