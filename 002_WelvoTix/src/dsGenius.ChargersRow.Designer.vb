Option Strict Off
Option Explicit On

Partial Public Class dsGenius
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ChargersRow
        Inherits Global.System.Data.DataRow
        
        Private tableChargers As ChargersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CISSerialNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CISSerialNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CISSerialNum' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CISSerialNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CISSoftRev() As String
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CISSoftRevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CISSoftRev' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CISSoftRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CISModelNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CISModelNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CISModelNum' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CISModelNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CISBuildDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CISBuildDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CISBuildDate' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CISBuildDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS1' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS2' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS3' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS4' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS5' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS6' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS7' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS8' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS9' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS10' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS11' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS12' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS13' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS14' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS15' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS16Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS16' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS17() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS17Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS17' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS18() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS18Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS18' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS19() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS19Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS19' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS20' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CS21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CS21' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CS21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVRatedOutputVoltage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVRatedOutputVoltageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVRatedOutputVoltage' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVRatedOutputVoltageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVRatedOutCurrent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVRatedOutCurrentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVRatedOutCurrent' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVRatedOutCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVOutputVoltage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVOutputVoltageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVOutputVoltage' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVOutputVoltageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVOutputCurrent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVOutputCurrentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVOutputCurrent' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVOutputCurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVPercentInputVoltage() As UShort
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVPercentInputVoltageColumn),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVPercentInputVoltage' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVPercentInputVoltageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVInternalTemp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVInternalTempColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVInternalTemp' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVInternalTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVHeakSinkTemp() As Short
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVHeakSinkTempColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVHeakSinkTemp' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVHeakSinkTempColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVElapsedMonths() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVElapsedMonthsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVElapsedMonths' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVElapsedMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVElapsedHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVElapsedHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVElapsedHours' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVElapsedHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVElapsedMinutes() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVElapsedMinutesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVElapsedMinutes' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVElapsedMinutesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CVElapsedSeconds() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableChargers.CVElapsedSecondsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CVElapsedSeconds' in table 'Chargers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChargers.CVElapsedSecondsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsChargerPresentNull() As Boolean
            Return Me.IsNull(Me.tableChargers.ChargerPresentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetChargerPresentNull()
            Me(Me.tableChargers.ChargerPresentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCISSerialNumNull() As Boolean
            Return Me.IsNull(Me.tableChargers.CISSerialNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCISSerialNumNull()
            Me(Me.tableChargers.CISSerialNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCISSoftRevNull() As Boolean
            Return Me.IsNull(Me.tableChargers.CISSoftRevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCISSoftRevNull()
            Me(Me.tableChargers.CISSoftRevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCISModelNumNull() As Boolean
            Return Me.IsNull(Me.tableChargers.CISModelNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCISModelNumNull()
            Me(Me.tableChargers.CISModelNumColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
