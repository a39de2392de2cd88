Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml


Partial Public Class dsSettings
    Inherits DataSet
    
    Partial Public Class dtGeneralSettingsRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NgtCheck1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneralSettings.chkNGT1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'chkNGT1' in table 'GeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneralSettings.chkNGT1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cmbNGT1Port() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneralSettings.cmbNGT1PortColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'cmbNGT1Port' in table 'GeneralSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneralSettings.cmbNGT1PortColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkNewVersion() As String
            Get
                If (Me.IschkNewVersionNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkNewVersionColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkNewVersionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property udNoOfDecimalsLatLon() As String
            Get
                If (Me.IsudNoOfDecimalsLatLonNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.udNoOfDecimalsLatLonColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.udNoOfDecimalsLatLonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbUTCReal() As String
            Get
                Return CType(Me(Me.tableGeneralSettings.rbUTCRealColumn),String)
            End Get
            Set
                Me(Me.tableGeneralSettings.rbUTCRealColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbUTCTweaked() As String
            Get
                Return CType(Me(Me.tableGeneralSettings.rbUTCTweakedColumn),String)
            End Get
            Set
                Me(Me.tableGeneralSettings.rbUTCTweakedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkAltitudeSim() As String
            Get
                If (Me.IschkAltitudeSimNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkAltitudeSimColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkAltitudeSimColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkAutoStart() As String
            Get
                If (Me.IschkAutoStartNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkAutoStartColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkAutoStartColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkApplyROTtoVDO() As String
            Get
                If (Me.IschkApplyROTtoVDONull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkApplyROTtoVDOColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkApplyROTtoVDOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbChannelA() As String
            Get
                If (Me.IsrbChannelANull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.rbChannelAColumn),String)
                Else
                    Return String.Empty
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.rbChannelAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbChannelB() As String
            Get
                If (Me.IsrbChannelBNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.rbChannelBColumn),String)
                Else
                    Return String.Empty
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.rbChannelBColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rbChannelAlternate() As String
            Get
                If (Me.IsrbChannelAlternateNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.rbChannelAlternateColumn),String)
                Else
                    Return String.Empty
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.rbChannelAlternateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkInclude24B() As String
            Get
                If (Me.IschkInclude24BNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkInclude24BColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkInclude24BColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkCheckSentenceLength() As String
            Get
                If (Me.IschkCheckSentenceLengthNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkCheckSentenceLengthColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkCheckSentenceLengthColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chkMulticastPrefix() As String
            Get
                If (Me.IschkMulticastPrefixNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chkMulticastPrefixColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chkMulticastPrefixColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOptionC() As String
            Get
                If (Me.Ischk_cNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chk_cColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chk_cColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOptionN() As String
            Get
                If (Me.Ischk_nNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chk_nColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chk_nColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOptionS() As String
            Get
                If (Me.Ischk_sNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chk_sColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chk_sColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CheckOptionG() As String
            Get
                If (Me.Ischk_gNull = false) Then 
                    Return CType(Me(Me.tableGeneralSettings.chk_gColumn),String)
                Else
                    Return Nothing
                End If
            End Get
            Set
                Me(Me.tableGeneralSettings.chk_gColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
