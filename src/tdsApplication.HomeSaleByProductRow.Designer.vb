Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class tdsApplication
    Inherits DataSet
    
    Partial Public Class HomeSaleByProductRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this accessor. A
        ''' StrongTypingException raised here therefore shows up at the calling line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductBarCode() As String
            Get
                Try 
                    ' The conversion runs inside Try because converting DBNull to String raises
                    ' InvalidCastException. A null column therefore never comes back as Nothing or
                    ' an empty string; it always ends in the exception below.
                    Return CType(Me(Me.tableHomeSaleByProduct.ProductBarCodeColumn),String)
                Catch e As InvalidCastException
                    ' The InvalidCastException is kept as the inner exception. Callers that cannot
                    ' accept this exception must call IsProductBarCodeNull first and read the
                    ' property only when it returns False.
                    Throw New StrongTypingException("The value for column 'ProductBarCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes straight into the row through the column object. Column rules and
                ' row events apply to this assignment as they would to any DataRow write.
                Me(Me.tableHomeSaleByProduct.ProductBarCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductImage() As Byte()
            Get
                Try 
                    ' A binary column holding DBNull fails this conversion as well. Call
                    ' IsProductImageNull before reading rather than catching StrongTypingException
                    ' for every row without an image.
                    Return CType(Me(Me.tableHomeSaleByProduct.ProductImageColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ProductImage' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an array stores it in the row. To clear the image, use
                ' SetProductImageNull so that IsProductImageNull reports it as missing.
                Me(Me.tableHomeSaleByProduct.ProductImageColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryID() As String
            Get
                Try 
                    ' A null CategoryID ends in StrongTypingException, not Nothing. Call
                    ' IsCategoryIDNull before reading this column.
                    Return CType(Me(Me.tableHomeSaleByProduct.CategoryIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CategoryID' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.CategoryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryCode() As String
            Get
                Try 
                    ' A DBNull CategoryCode throws here. Use IsCategoryCodeNull when a row may
                    ' have no category.
                    Return CType(Me(Me.tableHomeSaleByProduct.CategoryCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CategoryCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.CategoryCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoryName() As String
            Get
                Try 
                    ' Reading a DBNull CategoryName throws here, so display code must call
                    ' IsCategoryNameNull first.
                    Return CType(Me(Me.tableHomeSaleByProduct.CategoryNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CategoryName' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.CategoryNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupID() As String
            Get
                Try 
                    ' A null GroupID throws StrongTypingException. IsGroupIDNull is the check to
                    ' use first.
                    Return CType(Me(Me.tableHomeSaleByProduct.GroupIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GroupID' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.GroupIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupCode() As String
            Get
                Try 
                    ' A DBNull GroupCode throws here. Call IsGroupCodeNull before reading.
                    Return CType(Me(Me.tableHomeSaleByProduct.GroupCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GroupCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.GroupCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupName() As String
            Get
                Try 
                    ' Reading a null GroupName throws. Call IsGroupNameNull before reading.
                    Return CType(Me(Me.tableHomeSaleByProduct.GroupNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GroupName' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.GroupNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrandID() As String
            Get
                Try 
                    ' A DBNull BrandID throws StrongTypingException here. Use IsBrandIDNull first.
                    Return CType(Me(Me.tableHomeSaleByProduct.BrandIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BrandID' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.BrandIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrandCode() As String
            Get
                Try 
                    ' A null BrandCode throws rather than returning Nothing. IsBrandCodeNull is
                    ' the guard.
                    Return CType(Me(Me.tableHomeSaleByProduct.BrandCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BrandCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.BrandCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrandName() As String
            Get
                Try 
                    ' A DBNull BrandName throws here. Call IsBrandNameNull before reading.
                    Return CType(Me(Me.tableHomeSaleByProduct.BrandNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BrandName' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.BrandNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KindID() As String
            Get
                Try 
                    ' A null KindID ends in StrongTypingException. Call IsKindIDNull first.
                    Return CType(Me(Me.tableHomeSaleByProduct.KindIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KindID' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.KindIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KindCode() As String
            Get
                Try 
                    ' A DBNull KindCode throws here. IsKindCodeNull is the guard.
                    Return CType(Me(Me.tableHomeSaleByProduct.KindCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KindCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.KindCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KindName() As String
            Get
                Try 
                    ' Reading a null KindName throws. Call IsKindNameNull before reading.
                    Return CType(Me(Me.tableHomeSaleByProduct.KindNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'KindName' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.KindNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SizeID() As String
            Get
                Try 
                    ' A DBNull SizeID throws StrongTypingException. Use IsSizeIDNull first.
                    Return CType(Me(Me.tableHomeSaleByProduct.SizeIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SizeID' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.SizeIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SizeCode() As String
            Get
                Try 
                    ' A null SizeCode throws here. IsSizeCodeNull is the guard.
                    Return CType(Me(Me.tableHomeSaleByProduct.SizeCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SizeCode' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.SizeCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SizeName() As String
            Get
                Try 
                    ' A DBNull SizeName throws rather than giving an empty name. Call
                    ' IsSizeNameNull first.
                    Return CType(Me(Me.tableHomeSaleByProduct.SizeNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SizeName' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHomeSaleByProduct.SizeNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qty() As Decimal
            Get
                Try 
                    ' Converting DBNull to Decimal raises InvalidCastException, so a null Qty is
                    ' never read as 0. A caller that totals rows has to call IsQtyNull itself and
                    ' decide what a missing quantity counts as.
                    Return CType(Me(Me.tableHomeSaleByProduct.QtyColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Qty' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so it cannot store DBNull; use SetQtyNull to make
                ' the quantity missing again.
                Me(Me.tableHomeSaleByProduct.QtyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Try 
                    ' A null Cost throws here, not 0, so calculations over many rows stop at the
                    ' first row whose Cost is DBNull. Before reading, test it with Me.IsNull on
                    ' CostColumn.
                    Return CType(Me(Me.tableHomeSaleByProduct.CostColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cost' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so a plain assignment can never make Cost null
                ' again.
                Me(Me.tableHomeSaleByProduct.CostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Decimal
            Get
                Try 
                    ' Total follows the same rule as Cost: DBNull raises StrongTypingException
                    ' here rather than returning 0. Test CostColumn and TotalColumn the same way
                    ' before reading.
                    Return CType(Me(Me.tableHomeSaleByProduct.TotalColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Total' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal and cannot put DBNull back into Total.
                Me(Me.tableHomeSaleByProduct.TotalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Profit() As Decimal
            Get
                Try 
                    ' Profit is read as stored; nothing here derives it from Cost or Total. A
                    ' DBNull value throws StrongTypingException instead of giving a number.
                    Return CType(Me(Me.tableHomeSaleByProduct.ProfitColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Profit' in table 'HomeSaleByProduct' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal and cannot put DBNull back into Profit.
                Me(Me.tableHomeSaleByProduct.ProfitColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductCodeNull() As Boolean
            ' Returns True only while the stored value is DBNull. This is the only check here for
            ' ProductCode that does not throw on a missing value.
            Return Me.IsNull(Me.tableHomeSaleByProduct.ProductCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductCodeNull()
            ' This stores System.Convert.DBNull, the marker that every Is...Null function here
            ' tests for. After this call the matching getter throws until a new value is assigned.
            Me(Me.tableHomeSaleByProduct.ProductCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.ProductNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductNameNull()
            Me(Me.tableHomeSaleByProduct.ProductNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductBarCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.ProductBarCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductBarCodeNull()
            ' After this call, reading ProductBarCode throws until a new value is assigned.
            Me(Me.tableHomeSaleByProduct.ProductBarCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductImageNull() As Boolean
            ' Returns True for a row whose image is DBNull. Check this before the ProductImage
            ' getter, which throws for such a row.
            Return Me.IsNull(Me.tableHomeSaleByProduct.ProductImageColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductImageNull()
            ' After this call, reading ProductImage throws until a new array is assigned.
            Me(Me.tableHomeSaleByProduct.ProductImageColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.CategoryIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoryIDNull()
            ' Clearing CategoryID this way leaves CategoryCode and CategoryName unchanged; each is
            ' cleared separately.
            Me(Me.tableHomeSaleByProduct.CategoryIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoryCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.CategoryCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoryCodeNull()
            Me(Me.tableHomeSaleByProduct.CategoryCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCategoryNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.CategoryNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCategoryNameNull()
            Me(Me.tableHomeSaleByProduct.CategoryNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.GroupIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupIDNull()
            ' Clearing GroupID this way leaves GroupCode and GroupName unchanged.
            Me(Me.tableHomeSaleByProduct.GroupIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.GroupCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupCodeNull()
            Me(Me.tableHomeSaleByProduct.GroupCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.GroupNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableHomeSaleByProduct.GroupNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrandIDNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.BrandIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrandIDNull()
            ' Clearing BrandID this way leaves BrandCode and BrandName unchanged.
            Me(Me.tableHomeSaleByProduct.BrandIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrandCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.BrandCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrandCodeNull()
            Me(Me.tableHomeSaleByProduct.BrandCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrandNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.BrandNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrandNameNull()
            Me(Me.tableHomeSaleByProduct.BrandNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKindIDNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.KindIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKindIDNull()
            ' Clearing KindID this way leaves KindCode and KindName unchanged.
            Me(Me.tableHomeSaleByProduct.KindIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKindCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.KindCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKindCodeNull()
            Me(Me.tableHomeSaleByProduct.KindCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKindNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.KindNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKindNameNull()
            Me(Me.tableHomeSaleByProduct.KindNameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSizeIDNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.SizeIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSizeIDNull()
            ' Clearing SizeID this way leaves SizeCode and SizeName unchanged.
            Me(Me.tableHomeSaleByProduct.SizeIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSizeCodeNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.SizeCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSizeCodeNull()
            Me(Me.tableHomeSaleByProduct.SizeCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSizeNameNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.SizeNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSizeNameNull()
            Me(Me.tableHomeSaleByProduct.SizeNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Qty example: after SetQtyNull, IsQtyNull returns True and reading Qty throws
        ''' StrongTypingException. After Qty = 3D, IsQtyNull returns False and Qty returns 3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableHomeSaleByProduct.QtyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQtyNull()
            ' After this call, reading Qty throws StrongTypingException until a Decimal is
            ' assigned again.
            Me(Me.tableHomeSaleByProduct.QtyColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
