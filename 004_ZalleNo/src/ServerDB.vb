' Exposes each field of an AcCSMPOSUpload data row as a typed property, so callers read and write
' the row through names and .NET types instead of column objects and Object values. Every property
' goes through the private table field, which supplies the DataColumn objects used to index the
' row, so that field must refer to the owning table before any property is used. Getters cast the
' stored Object to the property type and turn any InvalidCastException, such as the one raised for
' a DBNull value, into a StrongTypingException. Setters hand the value straight to the DataRow
' indexer, which records the change and raises the table's column and row change events.
Option Strict Off
Option Explicit On

Imports System.Data

Partial Public Class ServerDB
    Inherits DataSet
    
    Partial Public Class AcCSMPOSUploadRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table, read on every access to fetch a column object. If it is Nothing,
        ''' each getter and setter fails with a NullReferenceException before the row is touched,
        ''' and that exception is not wrapped because only InvalidCastException is caught.
        ''' </summary>
        Private tableAcCSMPOSUpload As AcCSMPOSUploadDataTable
        
        ''' <summary>
        ''' Text column addressed by the table's CardIDColumn object rather than by name. The
        ''' debugger attribute makes stepping pass over these accessors under Just My Code, so
        ''' stepping into a property goes straight back to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardID() As String
            Get
                Try 
                    ' The indexer returns the Default row version: the proposed value while the
                    ' row is inside an edit, otherwise the current value. A deleted row raises
                    ' DeletedRowInaccessibleException here, which passes through because only
                    ' InvalidCastException is caught.
                    Return CType(Me(Me.tableAcCSMPOSUpload.CardIDColumn),String)
                Catch e As InvalidCastException
                    ' DBNull cannot convert to String, so the conversion throws
                    ' InvalidCastException. The message names the column as literal text and must
                    ' be edited by hand if the column is renamed. The original exception is kept
                    ' as the inner exception.
                    Throw New StrongTypingException("The value for column 'CardID' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer outside BeginEdit opens and closes an edit
                ' implicitly, so the table's change events fire at once. An Unchanged row becomes
                ' Modified after this assignment.
                Me(Me.tableAcCSMPOSUpload.CardIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date property over a date/time column. The stored DateTime is returned whole, including
        ''' any time part, because nothing here truncates it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DocumentDate() As Date
            Get
                Try 
                    ' CType unboxes the stored DateTime. A DBNull value fails the cast and reaches
                    ' the Catch below, so a missing date never reads as Date.MinValue.
                    Return CType(Me(Me.tableAcCSMPOSUpload.DocumentDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocumentDate' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed into the row as is. Any time of day passed in is stored along
                ' with the date.
                Me(Me.tableAcCSMPOSUpload.DocumentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. An empty string is a valid value and is returned unchanged, while DBNull
        ''' throws. The two are distinct states of the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SalesPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.SalesPersonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SalesPerson' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes to the row without trimming or length checks. Any column
                ' constraints are enforced by the DataColumn, not by this property.
                Me(Me.tableAcCSMPOSUpload.SalesPersonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with the same read and write pattern as CardID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Area() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.AreaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Area' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning the value the column already holds still goes through the indexer and
                ' still raises the table's column change events.
                Me(Me.tableAcCSMPOSUpload.AreaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. Reading it on a row whose value is DBNull throws StrongTypingException, not
        ''' an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipVia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipViaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipVia' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipViaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, read and written independently of the other Ship fields. Nothing here
        ''' requires them to be filled together.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipAttention() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipAttentionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipAttention' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipAttentionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of four address lines, each stored in its own text column. None of the four is
        ''' combined with another or validated in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipAddress1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipAddress1' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipAddress1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipAddress2() As String
            Get
                Try 
                    ' The getter for the second address line behaves like the first: DBNull
                    ' throws, and an empty string is returned as is.
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipAddress2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipAddress2' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipAddress2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipAddress3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipAddress3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipAddress3' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the third line leaves the other address lines untouched. Each property
                ' changes exactly one column.
                Me(Me.tableAcCSMPOSUpload.ShipAddress3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fourth address line, typed String like the other three.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipAddress4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipAddress4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipAddress4' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipAddress4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Phone number held as text, so leading zeros and any separators are kept exactly as
        ''' written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipTel1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipTel1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipTel1' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipTel1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ShipTel2() As String
            Get
                Try 
                    ' No format check happens on read. The getter returns whatever string is
                    ' stored in the second phone column.
                    Return CType(Me(Me.tableAcCSMPOSUpload.ShipTel2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ShipTel2' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ShipTel2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. A value such as 19.99 round-trips exactly, unlike a binary
        ''' floating-point type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    ' If the column holds DBNull, the conversion to Decimal throws rather than
                    ' yielding 0, so a missing amount cannot be mistaken for zero.
                    Return CType(Me(Me.tableAcCSMPOSUpload.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, stored and returned as given. No arithmetic links it to Amount in this
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Discount' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Tax and Tax1 are separate columns, and setting one never changes the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.TaxColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tax' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.TaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text column with the same DBNull rule as the other String properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.RemarkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remark' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.RemarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, written only when a caller assigns it. Nothing here fills it automatically.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CreateBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CreateByColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreateBy' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CreateByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. Like the other Date properties, DBNull throws on read rather than returning
        ''' a default date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CreateDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CreateDate' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the given Date unchanged. No current time is taken here.
                Me(Me.tableAcCSMPOSUpload.CreateDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. Reading it on a row where it was never set throws if the stored value is
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EditBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.EditByColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditBy' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.EditByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column, separate from CreateDate. Neither is updated by the other's setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.EditDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EditDate' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.EditDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String, so a numeric-looking value is kept as text with any leading zeros. No
        ''' increment or numeric conversion happens here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CounterColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Counter' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CounterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, not Boolean. The getter returns whatever string was written and does not
        ''' interpret it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsSync() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.IsSyncColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IsSync' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string can be written. Mapping this text to a true or false meaning happens
                ' outside this class.
                Me(Me.tableAcCSMPOSUpload.IsSyncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column with the same read and write pattern as the other String properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Terminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.TerminalColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Terminal' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.TerminalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. For example, writing 50.00 reads back as the Decimal 50.00, because
        ''' Decimal keeps the scale it was given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CashColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cash' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CashColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. DBNull on read raises StrongTypingException with the inner
        ''' InvalidCastException attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cashier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CashierColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cashier' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CashierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only property typed Double rather than Decimal. A fractional value such as 0.1 is
        ''' stored as a binary approximation, so summing many rows can drift slightly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TotalQty() As Double
            Get
                Try 
                    ' CType to Double unboxes the stored number. A DBNull value fails here like
                    ' the Decimal and Date columns do.
                    Return CType(Me(Me.tableAcCSMPOSUpload.TotalQtyColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TotalQty' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.TotalQtyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, stored as given. This class does not compute it from Cash, Amount or any
        ''' other column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Change() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ChangeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Change' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ChangeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Date like DocumentDate, so the value carries both a date and a time. The two
        ''' columns are read and written independently, and nothing here keeps them consistent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DocumentTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.DocumentTimeColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DocumentTime' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.DocumentTimeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, distinct from the String columns CardID, CardNo, CardType and
        ''' CardAccount despite the shared prefix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Card() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CardColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Card' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column with the same DBNull-to-StrongTypingException rule as the other Decimal
        ''' properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.OtherColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Other' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.OtherColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. It is stored and returned as given, with no masking or formatting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CardNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CardNo' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CardNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. It holds whatever value is assigned and is not derived from Card or
        ''' Amount here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.BankChargesColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BankCharges' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.BankChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. An empty approval string and a DBNull value are different states, and only
        ''' DBNull makes the getter throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ApprovalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.ApprovalCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ApprovalCode' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.ApprovalCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. No fixed list of accepted values is checked in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CardTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CardType' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CardTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column, read and written independently of CardNo and CardType.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.CardAccountColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CardAccount' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.CardAccountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String, so a value such as 07 keeps its leading zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.TableNoColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TableNo' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMPOSUpload.TableNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column alongside Tax. Both accept any Decimal, including zero or negative
        ''' values, because no range check exists in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMPOSUpload.Tax1Column),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tax1' in table 'AcCSMPOSUpload' is DBNull.", e)
                End Try
            End Get
            Set
                ' The last column setter in this class uses the same route as every other: the
                ' indexer records the change and raises the events.
                Me(Me.tableAcCSMPOSUpload.Tax1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
