''' <summary>
''' Holds one customer and order record in memory: a contact name, six phone slots, a billing
''' address, a separate delivery address, numeric and text identifiers, an order type, a payment
''' mode and three money amounts. Every String setter removes all apostrophes before storing, and
''' every other setter stores its value unchanged. String fields start as "", and setters only ever
''' store a Replace result, so String getters never return Nothing. The class does no validation and
''' no arithmetic between its fields, so callers own all consistency rules.
''' </summary>
Public Class rm

    ''' <summary>
    ''' Backing fields start at "" or 0, so a freshly created record reads as empty rather than
    ''' Nothing.
    ''' </summary>
    Private _phonenumber As String = ""
    Private _CustomerName As String = ""
    Private _Addressline1 As String = ""
    Private _addressline2 As String = ""
    Private _addressline3 As String = ""
    Private _city As String = ""
    Private _state As String = ""
    Private _Pin As String = ""
    Private _district As String = ""
    Private _remark As String = ""
    ''' <summary>
    ''' The numbered phone fields are independent slots beside _phonenumber, with no ordering or
    ''' duplicate checks between them.
    ''' </summary>
    Private _Phonenumber1 As String = ""
    Private _phoneNumber2 As String = ""
    Private _phonenumber3 As String = ""
    Private _Phonenumber4 As String = ""
    Private _PhoneNumber5 As String = ""
    ''' <summary>
    ''' The delivery address fields mirror the billing ones, but nothing here fills them from the
    ''' billing address when they are left empty.
    ''' </summary>
    Private _DelAddressline1 As String = ""
    Private _Deladdressline2 As String = ""
    Private _Deladdressline3 As String = ""
    Private _Delcity As String = ""
    Private _Delstate As String = ""
    Private _DelPin As String = ""
    Private _deldistrict As String = ""
    ''' <summary>
    ''' The customer ID is text and gets quote stripping, while the user, table, supplier, order
    ''' type, counter and payment mode values are Long and do not.
    ''' </summary>
    Private _customerid As String = ""
    Private _userid As Long = 0
    Private _companycode As String = ""
    Private _loccode As String = ""
    Private _tableid As Long = 0
    Private _supplierid As Long = 0
    Private _ordertype As Long = 0
    Private _cntr As Long = 0
    Private _paymode As Long = 0
    ''' <summary>
    ''' Money amounts use Decimal, so values such as 0.1 + 0.2 add to exactly 0.3 with no binary
    ''' rounding drift.
    ''' </summary>
    Private _delcharges As Decimal = 0
    Private _excharges As Decimal = 0
    Private _grandtotal As Decimal = 0

    Public Property CustomerName() As String
        Get
            Return _CustomerName
        End Get
        Set(ByVal Value As String)
            ' Replace removes every occurrence, so "O'Brien's" is stored as "OBriens". Assigning
            ' Nothing throws NullReferenceException because Replace is called on the value.
            _CustomerName = Value.Replace("'", "")
        End Set
    End Property
    Public Property tableid() As Long
        Get
            Return _tableid
        End Get
        Set(ByVal Value As Long)
            ' Any Long is accepted, including zero and negatives. Zero is also the default, so it
            ' cannot tell an unset table from table 0.
            _tableid = Value
        End Set
    End Property
    Public Property Remark() As String
        Get
            Return _remark
        End Get
        Set(ByVal Value As String)
            _remark = Value.Replace("'", "")
        End Set
    End Property
    Public Property district() As String
        Get
            Return _district
        End Get
        Set(ByVal Value As String)
            _district = Value.Replace("'", "")
        End Set
    End Property

    Public Property addressline1() As String
        Get
            Return _Addressline1
        End Get
        Set(ByVal Value As String)
            _Addressline1 = Value.Replace("'", "")
        End Set

    End Property
    Public Property addressline2() As String
        Get
            Return _addressline2
        End Get
        Set(ByVal Value As String)
            _addressline2 = Value.Replace("'", "")
        End Set

    End Property
    Public Property customerid() As String
        Get
            Return _customerid

        End Get
        Set(ByVal Value As String)
            ' Quote stripping can change the ID itself: "AB'12" becomes "AB12", which may then
            ' match another customer's ID.
            _customerid = Value.Replace("'", "")
        End Set

    End Property
    Public Property addressline3() As String
        Get
            Return _addressline3
        End Get
        Set(ByVal Value As String)
            _addressline3 = Value.Replace("'", "")
        End Set
    End Property
    Public Property pin() As String
        Get
            Return _Pin
        End Get
        Set(ByVal Value As String)
            ' The PIN is kept as text, so leading zeros survive: "0123" stays "0123", whereas a
            ' Long would hold 123.
            _Pin = Value.Replace("'", "")
        End Set

    End Property
    Public Property city() As String
        Get
            Return _city
        End Get
        Set(ByVal Value As String)
            _city = Value.Replace("'", "")
        End Set

    End Property
    Public Property state() As String
        Get
            Return _state
        End Get
        Set(ByVal Value As String)
            _state = Value.Replace("'", "")
        End Set

    End Property

    Public Property PhoneNumber() As String
        Get
            Return _phonenumber
        End Get
        Set(ByVal Value As String)
            ' The primary phone is stored separately from PhoneNumber1 to PhoneNumber5. Setting it
            ' does not shift or fill any numbered slot.
            _phonenumber = Value.Replace("'", "")
        End Set

    End Property
    Public Property PhoneNumber1() As String
        Get
            Return _Phonenumber1
        End Get
        Set(ByVal Value As String)
            _Phonenumber1 = Value.Replace("'", "")
        End Set

    End Property
    Public Property PhoneNumber2() As String
        Get
            Return _phoneNumber2
        End Get
        Set(ByVal Value As String)
            _phoneNumber2 = Value.Replace("'", "")
        End Set
    End Property
    Public Property PhoneNumber3() As String
        Get
            Return _phonenumber3
        End Get
        Set(ByVal Value As String)
            _phonenumber3 = Value.Replace("'", "")
        End Set

    End Property
    Public Property PhoneNumber4() As String
        Get
            Return _Phonenumber4
        End Get
        Set(ByVal Value As String)
            _Phonenumber4 = Value.Replace("'", "")
        End Set

    End Property
    Public Property PhoneNumber5() As String
        Get
            Return _PhoneNumber5
        End Get
        Set(ByVal Value As String)
            _PhoneNumber5 = Value.Replace("'", "")
        End Set
    End Property
    ''' <summary>
    ''' Delivery setters strip apostrophes exactly like the billing ones, so both addresses go
    ''' through the same cleaning.
    ''' </summary>
    Public Property Deladdressline1() As String
        Get
            Return _DelAddressline1
        End Get
        Set(ByVal Value As String)
            _DelAddressline1 = Value.Replace("'", "")
        End Set

    End Property
    Public Property Deladdressline2() As String
        Get
            Return _Deladdressline2
        End Get
        Set(ByVal Value As String)
            _Deladdressline2 = Value.Replace("'", "")
        End Set

    End Property
    Public Property Deladdressline3() As String
        Get
            Return _Deladdressline3
        End Get
        Set(ByVal Value As String)
            _Deladdressline3 = Value.Replace("'", "")
        End Set
    End Property
    Public Property Delcity() As String
        Get
            Return _Delcity
        End Get
        Set(ByVal Value As String)
            _Delcity = Value.Replace("'", "")
        End Set
    End Property
    Public Property Delstate() As String
        Get
            Return _Delstate
        End Get
        Set(ByVal Value As String)
            _Delstate = Value.Replace("'", "")
        End Set
    End Property
    Public Property DelPin() As String
        Get
            Return _DelPin
        End Get
        Set(ByVal Value As String)
            _DelPin = Value.Replace("'", "")
        End Set
    End Property
    Public Property DelDistrict() As String
        Get
            Return _deldistrict
        End Get
        Set(ByVal Value As String)
            _deldistrict = Value.Replace("'", "")
        End Set

    End Property

    Public Property cntr() As Long
        Get
            Return _cntr
        End Get
        Set(ByVal Value As Long)
            ' The counter is stored exactly as given. Nothing in this class increments it or keeps
            ' it unique.
            _cntr = Value
        End Set

    End Property

    Public Property userid() As Long
        Get
            Return _userid
        End Get
        Set(ByVal Value As Long)
            _userid = Value
        End Set
    End Property

    Public Property loccode() As String
        Get
            Return _loccode
        End Get
        Set(ByVal Value As String)
            ' The location code is text and loses apostrophes, like the company code below.
            _loccode = Value.Replace("'", "")
        End Set
    End Property
    Public Property supplierid() As Long
        Get
            Return _supplierid
        End Get
        Set(ByVal Value As Long)
            _supplierid = Value
        End Set
    End Property
    Public Property Ordertype() As Long
        Get
            Return _ordertype
        End Get
        Set(ByVal Value As Long)
            _ordertype = Value
        End Set
    End Property
    Public Property companycode() As String
        Get
            Return _companycode
        End Get
        Set(ByVal Value As String)
            _companycode = Value.Replace("'", "")
        End Set
    End Property
    Public Property paymode() As Long
        Get
            Return _paymode
        End Get
        Set(ByVal value As Long)
            ' The payment mode is an unrestricted Long, and its meaning for each number is defined
            ' outside this class.
            _paymode = value
        End Set
    End Property
    Public Property delcharges() As Decimal
        Get
            Return _delcharges
        End Get
        Set(ByVal value As Decimal)
            ' Delivery charges are stored as given. Negative amounts are not rejected.
            _delcharges = value
        End Set
    End Property
    Public Property excharges() As Decimal
        Get
            Return _excharges
        End Get
        Set(ByVal value As Decimal)
            _excharges = value
        End Set
    End Property
    Public Property GrandTotal() As Decimal
        Get
            Return _grandtotal
        End Get
        Set(ByVal value As Decimal)
            ' GrandTotal is not derived from delcharges or excharges here, so callers must set it
            ' after the charges change or it will go stale.
            _grandtotal = value
        End Set
    End Property

End Class
