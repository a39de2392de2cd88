' The project's own My.Resources: a strongly typed access to the strings in Resources.resx, in
' the style of the code the resource generator writes.
Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AISTargetsCreator.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property DefaultMmsi() As String
            Get
                Return ResourceManager.GetString("DefaultMmsi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DeleteItems() As String
            Get
                Return ResourceManager.GetString("DeleteItems", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_AtoNStatus_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_AtoNStatus_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg11Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg11Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg12Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg12Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg13Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg13Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg14Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg14Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg15Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg15Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg16Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg16Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg17Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg17Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg18Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg18Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg19Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg19Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg20Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg20Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg21Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg21Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg22Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg22Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg23Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg23Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg24Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg24Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg25Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg25Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkMsg26Xmit_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkMsg26Xmit_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkOffPositionInd_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkOffPositionInd_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dsTargets_dtTarget_chkVirtualAtonFlag_UserDBNullValueMessage() As String
            Get
                Return ResourceManager.GetString("dsTargets_dtTarget_chkVirtualAtonFlag_UserDBNullValueMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GenericError() As String
            Get
                Return ResourceManager.GetString("GenericError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GenericErrorTitle() As String
            Get
                Return ResourceManager.GetString("GenericErrorTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NewValue() As String
            Get
                Return ResourceManager.GetString("NewValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Question() As String
            Get
                Return ResourceManager.GetString("Question", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property QuestionValue() As String
            Get
                Return ResourceManager.GetString("QuestionValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnknownTargetType() As String
            Get
                Return ResourceManager.GetString("UnknownTargetType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnknownTypeSuffix() As String
            Get
                Return ResourceManager.GetString("UnknownTypeSuffix", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnknownTypeTitle() As String
            Get
                Return ResourceManager.GetString("UnknownTypeTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnknownVesselType() As String
            Get
                Return ResourceManager.GetString("UnknownVesselType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YES() As String
            Get
                Return ResourceManager.GetString("YES", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
