''' <summary>
''' Plain data types for a receipt: fiscal sale items that may each carry a price adjustment, plus
''' payment methods and payment records, holding values with no behavior.
''' </summary>
Friend Enum PaymentMethod
    CASH = 0
    CREDIT = 1
    CHECK = 2
    F_CURRENCY = 3
End Enum
Friend Enum AdjustmentKind
    FEE = 0
    PERCENT_FEE = 1
    DISCOUNT = 2
    PERCENT_DISCOUNT = 3
End Enum
Friend Structure Adjustment
    Public Type As AdjustmentKind
    Public Amount As Decimal
    Public percentage As Integer
    Public NoteLine1 As String
    Public NoteLine2 As String
End Structure
Friend Structure PaymentRecord
    Public Type As PaymentMethod
    Public Index As Integer
    Public PaidTotal As Decimal
    Public SequenceNo As Integer
End Structure
Friend Class ReceiptData
    ''' <summary>
    ''' Created with the instance, so a new ReceiptData starts with an empty item list rather than
    ''' Nothing.
    ''' </summary>
    Public FiscalItems As New List(Of SaleItem)
End Class
Friend Structure SaleItem
    Public DeptId As Integer
    Public Barcode As String
    Public Name As String
    Public Quantity As Decimal
    Public Price As Decimal
    Public Status As Integer
    ''' <summary>
    ''' Nullable, so HasValue tells an item with no adjustment apart from one whose Adjustment
    ''' fields are all defaults.
    ''' </summary>
    Public Adj As Adjustment?
End Structure
