''' <summary>
''' Holds the values of one product or document line: code, name, rates, tax, discounts, quantity,
''' amount, document type, a seed and a table id. No property computes another, so amount, tax
''' amount and rate stay whatever the caller sets. Every String setter strips single quotes before
''' storing, so "O'Neil" is kept as "ONeil". A Nothing value passed to those setters throws, because
''' Replace is called on it.
''' </summary>
Public Class product
    Private _productcode As String = ""
    Private _productname As String = ""
    ''' <summary>
    ''' Fields without an initializer still start at zero, the default for Decimal.
    ''' </summary>
    Private _ProductRate As Decimal
    Private _Status As Integer = 0
    Private _TaxCode As String = ""
    Private _Discount As Decimal
    Private _qty As Decimal = 0
    Private _DOCTYPE As String = ""
    Private _seed As Long = 0
    Private _amount As Decimal
    Private _rate As Decimal
    Private _disc As Decimal
    Private _taxrate As Decimal = 0
    Private _taxamount As Decimal = 0
    Private _tableID As Long = 0

    Public Property tableID() As Long
        Get
            Return _tableID
        End Get
        Set(ByVal value As Long)
            _tableID = value
        End Set
    End Property
    Public Property DOCTYPE() As String
        Get
            Return _DOCTYPE
        End Get
        Set(ByVal value As String)
            ' Quotes are removed here and in the other string setters, so a value read back can be
            ' shorter than the one assigned.
            _DOCTYPE = value.Replace("'", "")
        End Set
    End Property

    Public Property Productcode() As String
        Get
            Return _productcode
        End Get
        Set(ByVal value As String)
            _productcode = value.Replace("'", "")
        End Set
    End Property

    Public Property ProductName() As String
        Get
            Return _productname
        End Get
        Set(ByVal value As String)
            _productname = value.Replace("'", "")
        End Set
    End Property
    ''' <summary>
    ''' ProductRate and Rate are separate fields; setting one leaves the other unchanged.
    ''' </summary>
    Public Property ProductRate() As Decimal
        Get
            Return _ProductRate
        End Get
        Set(ByVal value As Decimal)
            _ProductRate = value
        End Set
    End Property

    Public Property Taxrate() As Decimal
        Get
            Return _taxrate
        End Get
        Set(ByVal value As Decimal)
            _taxrate = value
        End Set
    End Property

    Public Property Taxamount() As Decimal
        Get
            Return _taxamount
        End Get
        Set(ByVal value As Decimal)
            _taxamount = value
        End Set
    End Property

    ''' <summary>
    ''' disc and Discount are likewise two unrelated stores, and nothing keeps them equal.
    ''' </summary>
    Public Property disc() As Decimal
        Get
            Return _disc
        End Get
        Set(ByVal value As Decimal)
            _disc = value
        End Set
    End Property


    ''' <summary>
    ''' The value is exposed as String but kept in an Integer field. Setting "07" stores 7, and the
    ''' getter then returns "7". Text that is not numeric fails the conversion in the setter.
    ''' </summary>
    Public Property Status() As String
        Get
            Return _Status
        End Get
        Set(ByVal value As String)
            _Status = value.Replace("'", "")
        End Set
    End Property

    Public Property TaxCode() As String
        Get
            Return _TaxCode
        End Get
        Set(ByVal value As String)
            _TaxCode = value.Replace("'", "")
        End Set
    End Property
    Public Property Discount() As Decimal
        Get
            Return _Discount
        End Get
        Set(ByVal value As Decimal)
            _Discount = value
        End Set
    End Property

    Public Property Rate() As Decimal
        Get
            Return _rate
        End Get
        Set(ByVal value As Decimal)
            _rate = value
        End Set
    End Property

    Public Property Qty() As Decimal
        Get
            Return _qty
        End Get
        Set(ByVal value As Decimal)
            _qty = value
        End Set
    End Property
    ''' <summary>
    ''' amount is never derived from Qty and Rate here; callers must keep it consistent themselves.
    ''' </summary>
    Public Property amount() As Decimal
        Get
            Return _amount
        End Get
        Set(ByVal value As Decimal)
            _amount = value
        End Set
    End Property

    ''' <summary>
    ''' seed and tableID are plain Long holders that start at 0 and get no checks.
    ''' </summary>
    Public Property seed() As Long
        Get
            Return _seed
        End Get
        Set(ByVal value As Long)
            _seed = value
        End Set
    End Property
End Class
