' Holds one instrument's latest quote and fundamental values as public fields and turns them into
' a compact binary message, then back again, in BitConverter byte order. Producers call one of the
' value-taking Update overloads. These store the new values and record each changed field as a bit
' in ChangedFields. GetSerializedData then writes either the full fixed layout or only the fields
' whose bits are set. Consumers pass the bytes to Update(Byte()) or UpdateWithNoConversion, which
' read the 13-byte header and walk the same field order, advancing an index by each field's width.
' The private IStockData properties give read-only access to the same fields.
Imports PelriRel
Imports PelriRel.DateTimeExtensions

''' <summary>
''' This class is both ends of the wire. The layout written by GetSerializedData and
''' GetSerializedDataCompleteNoCheck must stay in step with the reading loops in Update and
''' UpdateWithNoConversion, field for field and width for width. If one side adds, drops or reorders
''' a field, every field after it is read at the wrong offset.
''' </summary>
Public Class cVVAllTick
    Inherits cAllTickBase
    Implements IItemTick
    Implements IStockData
    'unique information that is set once at initialization. Not to be changed.

    Public VV_ID As Integer

    'other

    Public MSOfDay As Long ' 8 bytes bit wise comparison only
    ''' <summary>
    ''' Price-like fields travel as 4-byte integers through ConvertPriceForTransport and
    ''' ConvertFromTransportToPrice. CI, RT, VST, YSG, RS and RV travel as 2-byte values through the
    ''' Other conversions. Any scaling between Decimal and the integer form is done by those
    ''' helpers.
    ''' </summary>
    Public Last_Price As Decimal
    Public Open_Price As Decimal
    Public Low_Price As Decimal
    Public High_Price As Decimal
    Public Tick_Change As Decimal
    Public CI As Decimal
    ''' <summary>
    ''' DS is sent as CShort(Int(DS)), and Int rounds down before the Short conversion. So 12.9 goes
    ''' out as 12 and -0.5 as -1, and the readers store the received Int16 as is.
    ''' </summary>
    Public DS As Decimal
    Public RT As Decimal
    Public Stop_Price As Decimal
    Public VST As Decimal
    Public YSG As Decimal
    Public Value_price As Decimal
    Public DIV As Decimal
    ''' <summary>
    ''' DG is sent with CShort, which rounds halves to even: 2.5 goes out as 2 and 3.5 as 4. A value
    ''' outside the Short range raises OverflowException during serialization.
    ''' </summary>
    Public DG As Decimal
    Public EPS As Decimal
    Public RS As Decimal
    Public RV As Decimal
    ''' <summary>
    ''' Sales and Shares use ConvertSharesSalesForTransport, a conversion separate from the price
    ''' one, and take 4 bytes each on the wire.
    ''' </summary>
    Public Sales As Decimal
    Public Shares As Decimal


    ''' <summary>
    ''' Set to NewMessageTypes.VVAllTick by the parameterless constructor and written to byte 0 of
    ''' every message. Both readers load byte 0 into a local and otherwise ignore it.
    ''' </summary>
    Public AllTickMessageType As NewMessageTypes

    ''' <summary>
    ''' Can also be assigned through SetTotalChange, which leaves ChangedFields untouched.
    ''' </summary>
    Public Total_Change As Decimal

    ''' <summary>
    ''' The 30 low bits set, 1,073,741,823. A mask exactly equal to this value means "complete
    ''' layout" rather than a set of individual bits. Both readers then parse the fixed full field
    ''' order, and every serializer chooses that order too.
    ''' </summary>
    Public Const AllFields As Integer = &H3FFFFFFF
    ''' <summary>
    ''' 0x1E covers the bits with values 2, 4, 8 and 16. When a partial mask has any of them set,
    ''' both readers take the bid/ask branch and parse nothing but bid and ask. The writer in
    ''' GetSerializedData also emits only bid and ask when a bid or ask bit is present.
    ''' </summary>
    Private Const BidAskFields As Byte = &H1E

    'unique information that is set once at initialization. Not to be changed.
    Public VV_Symbol As String

    ''' <summary>
    ''' Rebuilt from zero by each value-taking Update overload and overwritten from bytes 9–12 by
    ''' the byte readers. GetSerializedData(False) reads it, so a delta has to be serialized before
    ''' the next Update, or the earlier change bits are gone.
    ''' </summary>
    Public ChangedFields As Integer 'allow for 30 fields

    ''' <summary>
    ''' Bid_Size and Ask_Size appear only in the complete layout, at offsets 25 and 29. The partial
    ''' branches of the writer and readers neither write nor read them.
    ''' </summary>
    Public Bid_Price As Decimal
    Public Ask_Price As Decimal
    Public Bid_Size As Integer
    Public Ask_Size As Integer

    ''' <summary>
    ''' Assigned by the value-taking Update overloads. None of the serializers here writes it.
    ''' </summary>
    Public Stock_Tick_ID As Integer
    'to better support point and figure we need to keep function independent
    Public REC As Char
    ''' <summary>
    ''' GRT, together with DG, EPS, Sales, Shares, Sales_growth and DIV, is parsed by the readers
    ''' only in their complete-layout branch.
    ''' </summary>
    Public GRT As Short
    Public Tick_Volume As Integer
    ''' <summary>
    ''' Total_Volume is the only 8-byte field, at offset 57 in the complete layout. Its unsigned
    ''' type is why the CLSCompliant(False) attribute is needed here and on the members that take
    ''' it.
    ''' </summary>
    <CLSCompliant(False)>
    Public Total_Volume As ULong
    ''' <summary>
    ''' Exposed through IStockData as Nullable(Of Integer), but being a Short field it always hands
    ''' over a value.
    ''' </summary>
    Public Sales_growth As Short


    ''' <summary>
    ''' Backing store for OfficialClose. None of the serializers in this class reads it.
    ''' </summary>
    Private _officialClose As Decimal


    ' WARNING: These values cannot be changed without updating the values in cQuoteTFB . cQuoteTFB.
    ' uses these values to return a value of the last changed field.
    ' Added these constants to avoid hardcoding in Update
    Public Const TwoRaisedToBidPrice As Integer = 2
    ''' <summary>
    ''' Each constant is a single bit of ChangedFields. The readers test these constants with
    ''' CheckMaskAgainstConstant, while the writers test AllTickFields values through
    ''' BitMaskSupport, so a field round-trips only where both name the same bit.
    ''' </summary>
    Public Const TwoRaisedToAskPrice As Integer = 4
    Public Const TwoRaisedToLastPrice As Integer = 1
    ''' <summary>
    ''' The values 8 and 16 have no constant, yet they fall inside BidAskFields. Setting either of
    ''' them therefore routes a partial message into the bid/ask branch of the readers.
    ''' </summary>
    Public Const TwoRaisedToOpenPrice As Integer = 32
    Private Const TwoRaisedToLowPrice As Integer = 64
    Private Const TwoRaisedToHighPrice As Integer = 128
    Private Const TwoRaisedToTickChange As Integer = 256
    Private Const TwoRaisedToTotalChange As Integer = 512
    Private Const TwoRaisedToTickVolume As Integer = 1024
    Private Const TwoRaisedToTotalVolume As Integer = 2048
    Private Const TwoRaisedToCI As Integer = 4096
    Private Const TwoRaisedToDS As Integer = 8192
    Private Const TwoRaisedToREC As Integer = 16384
    Private Const TwoRaisedToRT As Integer = 32768
    Private Const TwoRaisedToStop_Price As Integer = 65536
    Private Const TwoRaisedToVST As Integer = 131072
    Private Const TwoRaisedToYSG As Integer = 262144
    ''' <summary>
    ''' The sequence jumps from 262144 to 4194304, and later to 134217728. No constant here covers
    ''' 524288 through 2097152, 16777216 through 67108864, or the two bits above Value_Price. The
    ''' partial reader consumes no bytes for those bits.
    ''' </summary>
    Private Const TwoRaisedToRS As Integer = 4194304
    Private Const TwoRaisedToRV As Integer = 8388608
    Private Const TwoRaisedToValue_Price As Integer = 134217728


    ''' <summary>
    ''' Exposes VV_ID to IItemTick callers under a private name. The byte readers skip bytes 1–4, so
    ''' VV_ID keeps whatever the constructor set, whatever ID the message carries.
    ''' </summary>
    Private ReadOnly Property VV_ID1 As Integer Implements IItemTick.VV_ID
        Get
            VV_ID1 = VV_ID
        End Get

    End Property

    ''' <summary>
    ''' True returns the full fixed layout: 110 bytes plus one byte per symbol character. False
    ''' sends only the fields marked in ChangedFields, so it reflects whichever Update call last
    ''' rebuilt or loaded that mask.
    ''' </summary>
    Public Overloads Function GetSerializedData(completeTick As Boolean) As Byte() Implements IItemTick.GetSerializedData
        If completeTick Then
            Return GetSerializedDataCompleteNoCheck()
        Else
            Return GetSerializedData(ChangedFields, True)
        End If
    End Function

    ''' <summary>
    ''' Parses a message built by the serializers and turns transport integers back into Decimal.
    ''' The header is byte 0 for the type (ignored), bytes 1–4 for the ID (skipped), bytes 5–8 for
    ''' the time and bytes 9–12 for the mask, and fields start at 13. Each field that is present
    ''' advances idx by its width, so the order of the If blocks must match the writer's order
    ''' exactly.
    ''' </summary>
    Public Overrides Sub Update(ByVal serializedData() As Byte) Implements IItemTick.Update
        ' 1 message type, 4 id, 8 time, 4 changed fields, 1 symbol length, symbol length, chnaged fieldss.

        Dim idx As Integer
        Dim msgType As Byte

        Dim priceChanged As Boolean = False
        Dim shareBookChanged As Boolean = False
        Dim detailChanged As Boolean = False
        Dim dataChanged As Boolean = False
        Dim BidAskChanged As Boolean = False
        Dim otherChanged As Boolean = False


        Dim ASCIIEnc As System.Text.ASCIIEncoding

        msgType = serializedData(0) 'ignore this one as we know it is the correct one anyway
        ' Only four bytes of time are read at offset 5. The writer copies the 8-byte MSOfDay to
        ' offset 5 and then the mask to offset 9, over the upper half. So only the low 32 bits of
        ' the time survive the trip.
        MSOfDay = CInt(BitConverter.ToInt32(serializedData, 5)) ' 5 is right.

        ' The sender's mask becomes this instance's ChangedFields, and every
        ' CheckMaskAgainstConstant call below tests it. Serializing this instance again with
        ' GetSerializedData(False) therefore forwards the same selection.
        ChangedFields = BitConverter.ToInt32(serializedData, 9)
        'all serialized data should have end of file symbol appended.

        idx = 13
        ' This is an equality test, not a bit test: a mask with 29 of the 30 low bits set still
        ' takes the partial branch and is read field by field.
        If ChangedFields <> AllFields Then
            ' A mask of 6 (bid 2 plus ask 4) takes this branch, reads the bid at 13 and the ask at
            ' 17, and leaves idx at 21. A mask of 1 skips this branch and reads only Last_Price at
            ' 13.
            If (ChangedFields And BidAskFields) <> 0 Then
                If CheckMaskAgainstConstant(TwoRaisedToBidPrice) Then
                    Bid_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToAskPrice) Then
                    Ask_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
            Else
                ' In the partial layout Last_Price comes first, ahead of Open, which matches the
                ' position the writer gives it before the bid/ask block.
                If CheckMaskAgainstConstant(TwoRaisedToLastPrice) Then
                    Last_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If

                If CheckMaskAgainstConstant(TwoRaisedToOpenPrice) Then
                    Open_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToLowPrice) Then
                    Low_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToHighPrice) Then
                    High_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTickChange) Then
                    Tick_Change = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTotalChange) Then
                    Total_Change = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTickVolume) Then
                    Tick_Volume = BitConverter.ToInt32(serializedData, idx)
                    idx = idx + 4
                End If
                ' Total_Volume takes 8 unsigned bytes, so idx moves by 8 here rather than 4.
                If CheckMaskAgainstConstant(TwoRaisedToTotalVolume) Then
                    Total_Volume = BitConverter.ToUInt64(serializedData, idx)
                    idx = idx + 8
                End If
                If CheckMaskAgainstConstant(TwoRaisedToCI) Then
                    CI = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                ' DS is stored straight from the Int16, with no conversion helper, mirroring the
                ' writer's CShort(Int(DS)).
                If CheckMaskAgainstConstant(TwoRaisedToDS) Then
                    DS = BitConverter.ToInt16(serializedData, idx)
                    idx = idx + 2
                End If
                ' REC is the only single-byte field. Chr maps the byte back to a character, the
                ' reverse of the writer's Asc.
                If CheckMaskAgainstConstant(TwoRaisedToREC) Then
                    REC = Chr(serializedData(idx))
                    idx = idx + 1
                End If
                If CheckMaskAgainstConstant(TwoRaisedToRT) Then
                    RT = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToStop_Price) Then
                    Stop_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToVST) Then
                    VST = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToYSG) Then
                    YSG = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToRS) Then
                    RS = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToRV) Then
                    RV = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToValue_Price) Then
                    Value_price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
                    idx = idx + 4
                End If
                ' The symbol is tested with an AllTickFields value through CheckChangedFieldsMask
                ' rather than a constant. It takes every remaining byte, so it has to be the last
                ' item in a message, and any trailing bytes would become part of it.
                If CheckChangedFieldsMask(AllTickFields.Symbol) Then
                    ASCIIEnc = New System.Text.ASCIIEncoding
                    VV_Symbol = ASCIIEnc.GetString(serializedData, idx, serializedData.Length - idx)
                    idx = idx + Len(VV_Symbol)
                End If
            End If
        Else
            ' The complete branch reads at fixed positions: Last 13, Bid 17, Ask 21, Bid_Size 25,
            ' Ask_Size 29, Open 33, Low 37, High 41, Tick_Change 45, Total_Change 49 and
            ' Tick_Volume 53. These are the same offsets GetSerializedDataCompleteNoCheck writes.
            Last_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Bid_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Ask_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Bid_Size = BitConverter.ToInt32(serializedData, idx)
            idx = idx + 4
            Ask_Size = BitConverter.ToInt32(serializedData, idx)
            idx = idx + 4
            Open_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Low_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            High_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Tick_Change = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Total_Change = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Tick_Volume = BitConverter.ToInt32(serializedData, idx)
            idx = idx + 4
            ' Total_Volume fills 57–64, which puts CI at 65 and DS at 67.
            Total_Volume = BitConverter.ToUInt64(serializedData, idx)
            idx = idx + 8
            CI = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            DS = BitConverter.ToInt16(serializedData, idx)
            idx = idx + 2
            ' REC at 69 is one byte wide. It moves every later field to the offsets 70 (RT), 72
            ' (Stop_Price), 76 (VST) and onward.
            REC = Chr(serializedData(idx))
            idx = idx + 1
            RT = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            Stop_Price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            VST = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            YSG = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            ' DG is read as a raw Int16, matching the writer's plain CShort(DG) without a
            ' conversion helper.
            DG = BitConverter.ToInt16(serializedData, idx)
            idx = idx + 2
            EPS = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            GRT = BitConverter.ToInt16(serializedData, idx)
            idx = idx + 2
            RS = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            RV = ConvertFromTransportToOther(BitConverter.ToInt16(serializedData, idx))
            idx = idx + 2
            ' Sales at 92 and Shares at 96 use the shares-and-sales conversion rather than the
            ' price one.
            Sales = ConvertFromTransportToSharesSales(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Shares = ConvertFromTransportToSharesSales(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            Sales_growth = BitConverter.ToInt16(serializedData, idx)
            idx = idx + 2
            Value_price = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            DIV = ConvertFromTransportToPrice(BitConverter.ToInt32(serializedData, idx))
            idx = idx + 4
            ASCIIEnc = New System.Text.ASCIIEncoding
            ' The symbol runs from offset 110 to the end of the array.
            VV_Symbol = ASCIIEnc.GetString(serializedData, idx, serializedData.Length - idx)
            idx = idx + Len(VV_Symbol)
        End If


    End Sub

    ''' <summary>
    ''' Follows the same layout and branching as Update(Byte()), but assigns the raw transport
    ''' integers straight to the Decimal fields. Prices and the 2-byte values therefore keep their
    ''' transport units, and a caller must not mix instances filled this way with converted ones.
    ''' </summary>
    Public Overrides Sub UpdateWithNoConversion(ByVal p_SerializedData() As Byte) Implements IItemTick.UpdateWithNoConversion
        ' 1 message type, 4 id, 8 time, 4 changed fields, 1 symbol length, symbol length, chnaged fieldss.
        Dim idx As Integer
        Dim ASCIIEnc As System.Text.ASCIIEncoding
        Dim msgType As Byte
        Dim priceChanged As Boolean = False
        Dim shareBookChanged As Boolean = False
        Dim detailChanged As Boolean = False
        Dim dataChanged As Boolean = False
        Dim BidAskChanged As Boolean = False
        Dim otherChanged As Boolean = False

        msgType = p_SerializedData(0) 'ignore this one as we know it is the correct one anyway
        ' The Int32 read at offset 5 widens to Long; only the low 32 bits are on the wire, as in
        ' Update.
        MSOfDay = BitConverter.ToInt32(p_SerializedData, 5)

        ChangedFields = BitConverter.ToInt32(p_SerializedData, 9)
        'all serialized data should have end of file symbol appended.


        If ChangedFields = AllFields Then
            priceChanged = True
        Else

            ' The bid/ask decision is worked out only for partial masks. For AllFields,
            ' priceChanged alone picks the full layout.
            BidAskChanged = (ChangedFields And BidAskFields) <> 0

        End If

        idx = 13
        If Not priceChanged Then


            ' Last_Price is read before the bid/ask test, under the same "not bid/ask" condition
            ' the writer uses. It therefore still comes first among the partial fields.
            If Not BidAskChanged Then


                If CheckMaskAgainstConstant(TwoRaisedToLastPrice) Then
                    ' A transport value of 12345 is stored as 12345D. No conversion helper is
                    ' applied anywhere in this method.
                    Last_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If

            End If

            If BidAskChanged Then
                If CheckMaskAgainstConstant(TwoRaisedToBidPrice) Then
                    Bid_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToAskPrice) Then
                    Ask_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
            Else

                If CheckMaskAgainstConstant(TwoRaisedToOpenPrice) Then
                    Open_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToLowPrice) Then
                    Low_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToHighPrice) Then
                    High_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTickChange) Then
                    Tick_Change = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTotalChange) Then
                    Total_Change = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTickVolume) Then
                    Tick_Volume = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToTotalVolume) Then
                    Total_Volume = BitConverter.ToUInt64(p_SerializedData, idx)
                    idx = idx + 8
                End If
                If CheckMaskAgainstConstant(TwoRaisedToCI) Then
                    CI = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToDS) Then
                    DS = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToREC) Then
                    REC = Chr(p_SerializedData(idx))
                    idx = idx + 1
                End If
                If CheckMaskAgainstConstant(TwoRaisedToRT) Then
                    RT = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToStop_Price) Then
                    Stop_Price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                If CheckMaskAgainstConstant(TwoRaisedToVST) Then
                    VST = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToYSG) Then
                    YSG = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If

                If CheckMaskAgainstConstant(TwoRaisedToRS) Then
                    RS = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToRV) Then
                    RV = BitConverter.ToInt16(p_SerializedData, idx)
                    idx = idx + 2
                End If
                If CheckMaskAgainstConstant(TwoRaisedToValue_Price) Then
                    Value_price = BitConverter.ToInt32(p_SerializedData, idx)
                    idx = idx + 4
                End If
                ' As in Update, the symbol consumes everything left in the array and is the last
                ' thing parsed.
                If CheckChangedFieldsMask(AllTickFields.Symbol) Then
                    ASCIIEnc = New System.Text.ASCIIEncoding
                    VV_Symbol = ASCIIEnc.GetString(p_SerializedData, idx, p_SerializedData.Length - idx)
                    idx = idx + Len(VV_Symbol)
                End If
            End If
        Else
            ' Full-layout reading at the same fixed offsets as the converting reader, only without
            ' the conversions.
            Last_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Bid_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Ask_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Bid_Size = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Ask_Size = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Open_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Low_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            High_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Tick_Change = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Total_Change = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Tick_Volume = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Total_Volume = BitConverter.ToUInt64(p_SerializedData, idx)
            idx = idx + 8

            CI = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            DS = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            REC = Chr(p_SerializedData(idx))
            idx = idx + 1
            RT = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2

            Stop_Price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            VST = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            YSG = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            DG = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            EPS = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            GRT = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            RS = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            RV = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            Sales = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Shares = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            Sales_growth = BitConverter.ToInt16(p_SerializedData, idx)
            idx = idx + 2
            Value_price = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            DIV = BitConverter.ToInt32(p_SerializedData, idx)
            idx = idx + 4
            ASCIIEnc = New System.Text.ASCIIEncoding
            VV_Symbol = ASCIIEnc.GetString(p_SerializedData, idx, p_SerializedData.Length - idx)
            idx = idx + Len(VV_Symbol)
        End If
    End Sub

    ''' <summary>
    ''' Every constructor chains here, so each instance stamps the same message type into byte 0 of
    ''' its output.
    ''' </summary>
    Public Sub New()
        AllTickMessageType = NewMessageTypes.VVAllTick

    End Sub
    Public Sub New(ByVal p_VVID As Integer)
        Me.New()
        VV_ID = p_VVID

    End Sub
    ''' <summary>
    ''' Serialization later converts the symbol length with CByte, so a symbol longer than 255
    ''' characters makes any serializer throw OverflowException.
    ''' </summary>
    Public Sub New(ByVal p_VVID As Integer, ByVal p_Symbol As String)
        Me.New()
        VV_ID = p_VVID
        VV_Symbol = p_Symbol
    End Sub

    ''' <summary>
    ''' The argument order differs from the wire order: p_Last follows the sizes, and Low and High
    ''' come before Open. ChangedFields stays 0 here, so GetSerializedData(False) straight after
    ''' construction carries no field values until an Update sets bits.
    ''' </summary>
    <CLSCompliant(False)>
    Public Sub New(ByVal p_VVID As Integer,
                   ByVal p_Symbol As String,
                   ByVal p_MSOfDay As Long,
                   ByVal p_Bid_Price As Decimal,
                   ByVal p_Ask_Price As Decimal,
                   ByVal p_Bid_Size As Integer,
                   ByVal p_Ask_Size As Integer,
                   ByVal p_Last As Decimal,
                   ByVal p_Low_Price As Decimal,
                   ByVal p_High_Price As Decimal,
                   ByVal p_Open_Price As Decimal,
                   ByVal p_Tick_Change As Decimal,
                   ByVal p_Change As Decimal,
                   ByVal p_Volume As Integer,
                   ByVal p_TotalVolume As ULong,
                   ByVal p_CI As Decimal,
                   ByVal p_DS As Decimal,
                   ByVal p_REC As Char,
                   ByVal p_RT As Decimal,
                   ByVal p_Stop_Price As Decimal,
                   ByVal p_Value_Price As Decimal,
                   ByVal p_VST As Decimal,
                   ByVal p_YSG As Decimal,
                   ByVal p_DIV As Decimal,
                   ByVal p_DG As Decimal,
                   ByVal p_EPS As Decimal,
                   ByVal p_GRT As Short,
                   ByVal p_RS As Decimal,
                   ByVal p_RV As Decimal,
                   ByVal p_Sales As Decimal,
                   ByVal p_Shares As Decimal,
                   ByVal p_Sales_growth As Short)

        ' Runs first so the message type is set before any field assignment.
        Me.New()

        VV_ID = p_VVID
        VV_Symbol = p_Symbol
        MSOfDay = p_MSOfDay
        Bid_Price = p_Bid_Price
        Ask_Price = p_Ask_Price
        Bid_Size = p_Bid_Size
        Ask_Size = p_Ask_Size
        Last_Price = p_Last
        Low_Price = p_Low_Price
        High_Price = p_High_Price
        Open_Price = p_Open_Price

        Tick_Change = p_Tick_Change
        Total_Change = p_Change
        Tick_Volume = p_Volume
        Total_Volume = p_TotalVolume
        CI = p_CI
        DS = p_DS
        REC = p_REC
        RT = p_RT
        Stop_Price = p_Stop_Price
        VST = p_VST
        YSG = p_YSG
        DG = p_DG
        EPS = p_EPS
        GRT = p_GRT
        RS = p_RS
        RV = p_RV
        Sales = p_Sales
        Shares = p_Shares
        Sales_growth = p_Sales_growth
        DIV = p_DIV


        Value_price = p_Value_Price
    End Sub

    ''' <summary>
    ''' Stores only the sides flagged as changed and rebuilds ChangedFields from zero with bits 2
    ''' and 4. A bid-only change gives mask 2. GetSerializedDataBidPriceAskPriceOnly(False, True,
    ''' False) then builds 17 bytes, which Update(Byte()) reads back through bit 2. With neither
    ''' flag set, the mask is 0.
    ''' </summary>
    Public Overloads Sub Update(p_MSOfDay As Long,
                       p_Bid_Price As Decimal,
                       p_Ask_Price As Decimal,
                       p_Bid_Size As Integer,
                       p_Ask_Size As Integer,
                        p_StockBAID As Integer,
       p_StockTickID As Integer,
       p_BidPriceChanged As Boolean,
       p_AskPriceChanged As Boolean)

        ' The reset makes the mask describe this call alone. Bits from an earlier update that was
        ' never serialized are discarded.
        ChangedFields = 0

        MSOfDay = p_MSOfDay
        Stock_Tick_ID = p_StockTickID
        If p_BidPriceChanged Then
            Bid_Price = p_Bid_Price
            ChangedFields = ChangedFields Or TwoRaisedToBidPrice

        End If

        If p_AskPriceChanged Then
            Ask_Price = p_Ask_Price
            ChangedFields = ChangedFields Or TwoRaisedToAskPrice
        End If

    End Sub

    ''' <summary>
    ''' Compares each incoming value with the stored one and sets that field's AllTickFields bit
    ''' only when they differ. With Last 10.50 unchanged and Total_Volume going from 1000 to 1200,
    ''' only Total_Volume's bit ends up set. If nothing differs, ChangedFields stays 0.
    ''' </summary>
    <CLSCompliant(False)>
    Public Overloads Sub Update(p_MSOfDay As Long,
                    p_Last As Decimal,
                    p_Low_Price As Decimal,
                    p_High_Price As Decimal,
                    p_Open_Price As Decimal,
                    p_Tick_Change As Decimal,
                    p_Change As Decimal,
                    p_Volume As Integer,
                    p_TotalVolume As ULong,
                    p_StockLastTickID As Integer,
                    p_StockTickID As Integer)

        MSOfDay = p_MSOfDay
        Stock_Tick_ID = p_StockTickID
        ' Cleared after the time is stored but before the comparisons, so only differences found
        ' in this call are marked.
        ChangedFields = 0
        ' Decimal equality compares values, so 10.5 and 10.50 count as equal and do not mark a
        ' change.
        If Last_Price <> p_Last Then
            Last_Price = p_Last
            UpdateChangedFieldsMask(AllTickFields.Last_Price)

        End If
        If Low_Price <> p_Low_Price Then
            Low_Price = p_Low_Price
            UpdateChangedFieldsMask(AllTickFields.Low_Price)
        End If


        If High_Price <> p_High_Price Then
            High_Price = p_High_Price
            UpdateChangedFieldsMask(AllTickFields.High_Price)
        End If

        If Open_Price <> p_Open_Price Then
            Open_Price = p_Open_Price
            UpdateChangedFieldsMask(AllTickFields.Open_Price)

        End If
        If Tick_Change <> p_Tick_Change Then
            Tick_Change = p_Tick_Change
            UpdateChangedFieldsMask(AllTickFields.Tick_Change)
        End If

        If Total_Change <> p_Change Then
            Total_Change = p_Change
            UpdateChangedFieldsMask(AllTickFields.Total_Change)
        End If

        If Tick_Volume <> p_Volume Then
            Tick_Volume = p_Volume
            UpdateChangedFieldsMask(AllTickFields.Tick_Volume)
        End If

        If Total_Volume <> p_TotalVolume Then
            Total_Volume = p_TotalVolume
            UpdateChangedFieldsMask(AllTickFields.Total_Volume)
        End If

    End Sub

    ''' <summary>
    ''' Same compare-and-mark pattern as the overload above, extended to CI, DS, REC, RV, RS, RT,
    ''' Stop_Price, Value_price, VST and YSG. The order of the checks does not affect the bytes,
    ''' because the writer places fields by its own order.
    ''' </summary>
    <CLSCompliant(False)>
    Public Overloads Sub Update(p_MSOfDay As Long,
                    p_Last As Decimal,
                    p_Low_Price As Decimal,
                    p_High_Price As Decimal,
                    p_Open_Price As Decimal,
                    p_Tick_Change As Decimal,
                    p_Change As Decimal,
                    p_Volume As Integer,
                    p_TotalVolume As ULong,
                    p_CI As Decimal,
                    p_DS As Decimal,
                    p_REC As Char,
                    p_RS As Decimal,
                    p_RV As Decimal,
                    p_RT As Decimal,
                    p_Stop_Price As Decimal,
                    p_Value_Price As Decimal,
                    p_VST As Decimal,
                    p_YSG As Decimal,
                    p_StockLastTickID As Integer,
                    p_StockTickID As Integer)
        MSOfDay = p_MSOfDay
        Stock_Tick_ID = p_StockTickID
        ChangedFields = 0
        If Last_Price <> p_Last Then
            Last_Price = p_Last
            UpdateChangedFieldsMask(AllTickFields.Last_Price)

        End If
        If Low_Price <> p_Low_Price Then
            Low_Price = p_Low_Price
            UpdateChangedFieldsMask(AllTickFields.Low_Price)
        End If
        If High_Price <> p_High_Price Then
            High_Price = p_High_Price
            UpdateChangedFieldsMask(AllTickFields.High_Price)
        End If
        If Open_Price <> p_Open_Price Then
            Open_Price = p_Open_Price
            UpdateChangedFieldsMask(AllTickFields.Open_Price)
        End If
        If Tick_Change <> p_Tick_Change Then
            Tick_Change = p_Tick_Change
            UpdateChangedFieldsMask(AllTickFields.Tick_Change)
        End If
        If Total_Change <> p_Change Then
            Total_Change = p_Change
            UpdateChangedFieldsMask(AllTickFields.Total_Change)
        End If

        If Tick_Volume <> p_Volume Then
            Tick_Volume = p_Volume
            UpdateChangedFieldsMask(AllTickFields.Tick_Volume)

        End If

        If Total_Volume <> p_TotalVolume Then
            Total_Volume = p_TotalVolume
            UpdateChangedFieldsMask(AllTickFields.Total_Volume)
        End If

        If CI <> p_CI Then
            CI = p_CI
            UpdateChangedFieldsMask(AllTickFields.CI)

        End If
        If DS <> p_DS Then
            DS = p_DS
            UpdateChangedFieldsMask(AllTickFields.DS)
        End If

        If REC <> p_REC Then
            REC = p_REC
            UpdateChangedFieldsMask(AllTickFields.REC)

        End If
        If RV <> p_RV Then
            RV = p_RV
            UpdateChangedFieldsMask(AllTickFields.RV)
        End If


        If RS <> p_RS Then
            RS = p_RS
            UpdateChangedFieldsMask(AllTickFields.RS)

        End If
        If RT <> p_RT Then
            RT = p_RT
            UpdateChangedFieldsMask(AllTickFields.RT)

        End If
        If Stop_Price <> p_Stop_Price Then
            Stop_Price = p_Stop_Price
            UpdateChangedFieldsMask(AllTickFields.Stop_Price)

        End If
        If Value_price <> p_Value_Price Then
            Value_price = p_Value_Price
            UpdateChangedFieldsMask(AllTickFields.Value_price)

        End If
        If VST <> p_VST Then
            VST = p_VST
            UpdateChangedFieldsMask(AllTickFields.VST)

        End If
        If YSG <> p_YSG Then
            YSG = p_YSG
            UpdateChangedFieldsMask(AllTickFields.YSG)

        End If
    End Sub
    ''' <summary>
    ''' Parameterless override that always yields the complete layout.
    ''' </summary>
    Public Overrides Function GetSerializedData() As Byte()
        Return GetSerializedData(True)
    End Function

    ''' <summary>
    ''' Writes the header, then the fields selected by p_ChangedFields in wire order, into an
    ''' oversized buffer, and trims the result to lIndex at the end. The header carries
    ''' p_ChangedFields itself, so the reader picks fields by the same mask the writer used.
    ''' </summary>
    Public Overloads Function GetSerializedData(p_ChangedFields As Integer, p_RedimOnce As Boolean) As Byte()
        ' to speed up encoding we will always use unicode but create an array of byte with the length only the size of data without null end of line characters.
        ' 1 message type, 4 id, 8 time, 4 changed fields, 1 symbol length, symbol length, chnaged fieldss.
        Dim lByteArray() As Byte
        Dim lIndex As Integer

        Dim lSymbolLength As Byte

        Dim priceChanged As Boolean = False
        Dim bidPriceChanged As Boolean = False
        Dim askPriceChanged As Boolean = False
        Dim detailChanged As Boolean = False
        Dim dataChanged As Boolean = False
        Dim BidAskChanged As Boolean = False

        ' CByte throws OverflowException for symbols longer than 255 characters, and Len of
        ' Nothing is 0.
        lSymbolLength = CByte(Len(VV_Symbol))

        ' This is an upper bound of 110 bytes plus the symbol length; with a 4-character symbol,
        ' 114 bytes are allocated. The array is trimmed to the bytes actually written before it is
        ' returned.
        ReDim lByteArray(1 + 4 + 8 + 4 + 93 + lSymbolLength - 1)


        lByteArray(0) = AllTickMessageType
        BitConverter.GetBytes(VV_ID).CopyTo(lByteArray, 1)
        ' MSOfDay is 8 bytes and covers offsets 5–12. The mask written next at 9 replaces the
        ' upper four, which keeps the header at 13 bytes. Swapping these two lines would overwrite
        ' the mask with time bytes.
        BitConverter.GetBytes(MSOfDay).CopyTo(lByteArray, 5)
        BitConverter.GetBytes(p_ChangedFields).CopyTo(lByteArray, 9)

        'all serialized data should have end of file symbol appended.

        lIndex = 13

        ' Despite its name, priceChanged here means "full layout". It forces the bid, ask and size
        ' writes as well.
        If p_ChangedFields = AllFields Then
            priceChanged = True

        Else

            ' The writer decides on bid/ask from just the bid and ask bits, while the readers test
            ' the wider BidAskFields mask.
            bidPriceChanged = BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Bid_Price)
            askPriceChanged = BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Ask_Price)

            BidAskChanged = bidPriceChanged OrElse askPriceChanged

        End If
        ' In full and non-bid/ask messages Last_Price goes before everything else. It is left out
        ' of a bid/ask delta.
        If priceChanged OrElse Not BidAskChanged Then
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Last_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Last_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
        End If

        If priceChanged OrElse BidAskChanged Then
            If priceChanged OrElse bidPriceChanged Then
                BitConverter.GetBytes(ConvertPriceForTransport(Bid_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If priceChanged OrElse askPriceChanged Then
                BitConverter.GetBytes(ConvertPriceForTransport(Ask_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            ' Sizes are written only in full mode, right after the ask, which puts them at offsets
            ' 25 and 29.
            If priceChanged Then
                BitConverter.GetBytes(Bid_Size).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
                BitConverter.GetBytes(Ask_Size).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
        End If

        ' All remaining fields are written only when the message is not a bid/ask delta. With
        ' AllFields the write order matches the fixed offsets of GetSerializedDataCompleteNoCheck.
        If priceChanged OrElse Not BidAskChanged Then
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Open_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Open_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Low_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Low_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.High_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(High_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Tick_Change) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Tick_Change)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Total_Change) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Total_Change)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Tick_Volume) Then
                BitConverter.GetBytes(Tick_Volume).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Total_Volume) Then
                BitConverter.GetBytes(Total_Volume).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 8
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.CI) Then
                BitConverter.GetBytes(ConvertOtherForTransport(CI)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.DS) Then
                ' Int rounds down before CShort: 7.8 is sent as 7.
                BitConverter.GetBytes(CShort(Int(DS))).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.REC) Then
                ' REC goes out as one byte, which the readers turn back with Chr.
                lByteArray(lIndex) = Asc(REC)
                lIndex = lIndex + 1
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.RT) Then
                BitConverter.GetBytes(ConvertOtherForTransport(RT)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Stop_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Stop_Price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.VST) Then
                BitConverter.GetBytes(ConvertOtherForTransport(VST)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.YSG) Then
                BitConverter.GetBytes(ConvertOtherForTransport(YSG)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.DG) Then
                ' CShort rounds halves to even and throws outside the Short range.
                BitConverter.GetBytes(CShort(DG)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.EPS) Then
                BitConverter.GetBytes(ConvertPriceForTransport(EPS)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.GRT) Then
                BitConverter.GetBytes(GRT).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.RS) Then
                BitConverter.GetBytes(ConvertOtherForTransport(RS)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.RV) Then
                BitConverter.GetBytes(ConvertOtherForTransport(RV)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Sales) Then
                BitConverter.GetBytes(ConvertSharesSalesForTransport(Sales)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Shares) Then
                BitConverter.GetBytes(ConvertSharesSalesForTransport(Shares)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Sales_growth) Then
                BitConverter.GetBytes(Sales_growth).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 2
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Value_Price) Then
                BitConverter.GetBytes(ConvertPriceForTransport(Value_price)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.DIV) Then
                BitConverter.GetBytes(ConvertPriceForTransport(DIV)).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + 4
            End If

            ' When the mask lacks the symbol bit, the message ends after the last field written.
            If BitMaskSupport.CheckMask(p_ChangedFields, AllTickFields.Symbol) Then
                Dim ASCIIEnc As New System.Text.ASCIIEncoding

                ASCIIEnc.GetBytes(VV_Symbol).CopyTo(lByteArray, lIndex)
                lIndex = lIndex + lSymbolLength

            End If

        End If ' values for message


        Dim lNewByte() As Byte

        ' lIndex equals the number of bytes actually written, so the copy holds exactly the
        ' message. If no field was written, only the 13 header bytes are returned.
        ReDim lNewByte(lIndex - 1)
        Array.Copy(lByteArray, lNewByte, lIndex)

        Return lNewByte


    End Function

    ''' <summary>
    ''' The IStockData members are private implementations, reachable only through an IStockData
    ''' reference. Their setters ignore assigned values, so state changes must go through Update or
    ''' the public fields.
    ''' </summary>
    Private Property OpenPrice As Decimal Implements IStockData.OpenPrice
        Get
            Return Open_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property LastPrice As Decimal Implements IStockData.LastPrice
        Get
            Return Last_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property HighPrice As Decimal Implements IStockData.HighPrice
        Get
            Return High_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property LowPrice As Decimal Implements IStockData.LowPrice
        Get
            Return Low_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' CType from ULong to Long raises OverflowException when Total_Volume exceeds Long.MaxValue,
    ''' unless the project turns integer overflow checks off.
    ''' </summary>
    Private Property TotalVolume As Long Implements IStockData.TotalVolume
        Get
            Return CType(Total_Volume, Long)
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Rec1 As Char Implements IStockData.Rec
        Get
            Return REC
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property TotalChange As Decimal Implements IStockData.TotalChange
        Get
            Return Total_Change
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Rt1 As Decimal Implements IStockData.RT
        Get
            Return RT
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property StopPrice As Decimal Implements IStockData.StopPrice
        Get
            Return Stop_Price
        End Get
        Set
            'Noop
        End Set
    End Property
    Private Property Vst1 As Decimal Implements IStockData.Vst
        Get
            Return VST
        End Get
        Set
            'Noop
        End Set
    End Property


    ''' <summary>
    ''' Nothing for a Decimal yields 0, so IStockData callers always read 0 here.
    ''' </summary>
    Private Property ActualPrice As Decimal Implements IStockData.ActualPrice
        Get
            Return Nothing
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property AverageVolume As Decimal Implements IStockData.AverageVolume
        Get
            Return Nothing
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' Widened from a plain Decimal, so the Nullable never arrives empty.
    ''' </summary>
    Private Property CI1 As Nullable(Of Decimal) Implements IStockData.CI
        Get
            Return CI
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' CType from Decimal to Integer rounds halves to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Property DG1 As Integer Implements IStockData.DG
        Get
            Return CType(DG, Integer)
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Div1 As Decimal Implements IStockData.Div
        Get
            Return DIV
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' This rounds to nearest, while the serializer floors. DS 2.7 reads as 3 here but goes out on
    ''' the wire as 2.
    ''' </summary>
    Private Property DS1 As Integer Implements IStockData.DS
        Get
            Return CType(DS, Integer)
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Eps1 As Decimal Implements IStockData.Eps
        Get
            Return EPS
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Grt1 As Short Implements IStockData.Grt
        Get
            Return GRT
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property RS1 As Decimal Implements IStockData.RS
        Get
            Return RS
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property RV1 As Decimal Implements IStockData.RV
        Get
            Return RV
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Sales1 As Decimal Implements IStockData.Sales
        Get
            Return Sales
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' The Short widens to Integer, so callers never see Nothing.
    ''' </summary>
    Private Property SalesGrowth As Nullable(Of Integer) Implements IStockData.SalesGrowth
        Get
            Return Sales_growth
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Shares1 As Decimal Implements IStockData.Shares
        Get
            Return Shares
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' Always 1.0, whatever the data.
    ''' </summary>
    Private Property SplitAdjustmentFactor As Decimal Implements IStockData.SplitAdjustmentFactor
        Get
            Return 1.0D

        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property BidPrice As Nullable(Of Decimal) Implements IStockData.BidPrice
        Get
            Return Bid_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property AskPrice As Nullable(Of Decimal) Implements IStockData.AskPrice
        Get
            Return Ask_Price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Id As Integer Implements IStockData.Id
        Get
            Return VV_ID
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' Nothing for an Integer yields 0.
    ''' </summary>
    Private Property TimeId As Integer Implements IStockData.TimeId
        Get
            Return Nothing
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Value As Decimal Implements IStockData.Value
        Get
            Return Value_price
        End Get
        Set
            'Noop
        End Set
    End Property

    Private Property Ysg1 As Decimal Implements IStockData.Ysg
        Get
            Return YSG
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' Adds MSOfDay milliseconds to what the imported Midnight extension returns for Date.Now.
    ''' MSOfDay 34,200,000 adds 9 hours 30 minutes. The date part depends on when the property is
    ''' read, not on anything stored in the tick.
    ''' </summary>
    Private Property TradingDate As Date Implements IStockData.TradingDate
        Get
            Return Date.Now.Midnight.AddMilliseconds(MSOfDay)
        End Get
        Set
            'Noop
        End Set
    End Property

    ''' <summary>
    ''' The complete form, or a mask still equal to AllFields, sends the full layout that the reader
    ''' expects. Otherwise the message carries only bid and/or ask price after the header.
    ''' </summary>
    Public Function GetSerializedDataBidPriceAskPriceOnly(p_Complete As Boolean, p_BidPriceChanged As Boolean, p_AskPriceChanged As Boolean) As Byte()
        ' Me.ChangedFields goes into the header as it is. It must hold bit 2 and/or bit 4 in
        ' agreement with the flags, or Update(Byte()) will not parse the price bytes that follow.
        If p_Complete OrElse Me.ChangedFields = AllFields Then
            Return GetSerializedDataCompleteNoCheck()
        Else
            Return GetSerializedDataBidPriceAskPriceOnly(Me.ChangedFields, p_BidPriceChanged, p_AskPriceChanged)
        End If

    End Function
    ''' <summary>
    ''' With both flags set the message is 21 bytes: bid at 13, ask at 17. Otherwise it is 17 bytes
    ''' holding the bid if its flag is set and the ask in every other case, including when neither
    ''' flag is set.
    ''' </summary>
    Public Function GetSerializedDataBidPriceAskPriceOnly(p_ChangedFields As Integer, p_BidPriceChanged As Boolean, p_AskPriceChanged As Boolean) As Byte()
        Dim serializedData As Byte()
        If p_BidPriceChanged AndAlso p_AskPriceChanged Then
            ReDim serializedData(13 + 4 + 4 - 1)
            AddSerializedHeader(serializedData, p_ChangedFields)
            BitConverter.GetBytes(ConvertPriceForTransport(Bid_Price)).CopyTo(serializedData, 13)
            BitConverter.GetBytes(ConvertPriceForTransport(Ask_Price)).CopyTo(serializedData, 17)
        Else
            ReDim serializedData(13 + 4 - 1)
            AddSerializedHeader(serializedData, p_ChangedFields)
            If p_BidPriceChanged Then
                BitConverter.GetBytes(ConvertPriceForTransport(Bid_Price)).CopyTo(serializedData, 13)
            Else
                BitConverter.GetBytes(ConvertPriceForTransport(Ask_Price)).CopyTo(serializedData, 13)
            End If
        End If

        Return serializedData
    End Function

    ''' <summary>
    ''' Sets a bit by AllTickFields value, whereas the readers test the TwoRaisedTo constants. A
    ''' changed field is read back only where the enum bit and the constant coincide.
    ''' </summary>
    Private Sub UpdateChangedFieldsMask(p_TickField As AllTickFields)
        BitMaskSupport.AddToMask(ChangedFields, p_TickField)
    End Sub

    Private Function CheckChangedFieldsMask(ByVal p_tickField As AllTickFields) As Boolean
        Return BitMaskSupport.CheckMask(Me.ChangedFields, p_tickField)
    End Function

    ''' <summary>
    ''' A plain bitwise test against a raw constant. Since every constant passed here is positive,
    ''' any overlap gives a result above 0.
    ''' </summary>
    Private Function CheckMaskAgainstConstant(p_constant As Integer) As Boolean
        Return (Me.ChangedFields And p_constant) > 0
    End Function


    ''' <summary>
    ''' Fixed-offset writer for the full layout: 110 bytes of header and fields, then the symbol
    ''' from offset 110. It exactly fills the array, so no trimming is needed. The AllFields mask in
    ''' the header sends both readers into their complete branch, and these offsets are the contract
    ''' for that branch.
    ''' </summary>
    Private Function GetSerializedDataCompleteNoCheck() As Byte()
        ' to speed up encoding we will always use unicode but create an array of byte with the length only the size of data without null end of line characters.
        ' 1 message type, 4 id, 8 time, 4 changed fields, 4 Last_Price,4 Open_Price,4 Low_Price,4 High_Price,
        '4 Tick_Change,4 Change,4 Volume,8 TotalVolume, 4 EPS,1 symbol length, symbol length, chnaged fieldss.
        Dim lByteArray() As Byte

        Dim lSymbolLength As Byte


        lSymbolLength = CByte(Len(VV_Symbol))

        ' 1 + 4 + 8 + 4 + 93 is 110, the offset where the symbol starts. A 4-character symbol
        ' gives a 114-byte message.
        ReDim lByteArray(1 + 4 + 8 + 4 + 93 + lSymbolLength - 1)

        lByteArray(0) = AllTickMessageType
        BitConverter.GetBytes(VV_ID).CopyTo(lByteArray, 1)
        BitConverter.GetBytes(MSOfDay).CopyTo(lByteArray, 5)
        ' Written after the time, for the same reason as in GetSerializedData: it overwrites bytes
        ' 9–12 of the 8-byte MSOfDay.
        BitConverter.GetBytes(AllFields).CopyTo(lByteArray, 9)

        BitConverter.GetBytes(ConvertPriceForTransport(Last_Price)).CopyTo(lByteArray, 13)
        BitConverter.GetBytes(ConvertPriceForTransport(Bid_Price)).CopyTo(lByteArray, 17)
        BitConverter.GetBytes(ConvertPriceForTransport(Ask_Price)).CopyTo(lByteArray, 21)
        BitConverter.GetBytes(Bid_Size).CopyTo(lByteArray, 25)
        BitConverter.GetBytes(Ask_Size).CopyTo(lByteArray, 29)
        BitConverter.GetBytes(ConvertPriceForTransport(Open_Price)).CopyTo(lByteArray, 33)
        BitConverter.GetBytes(ConvertPriceForTransport(Low_Price)).CopyTo(lByteArray, 37)
        BitConverter.GetBytes(ConvertPriceForTransport(High_Price)).CopyTo(lByteArray, 41)
        BitConverter.GetBytes(ConvertPriceForTransport(Tick_Change)).CopyTo(lByteArray, 45)
        BitConverter.GetBytes(ConvertPriceForTransport(Total_Change)).CopyTo(lByteArray, 49)
        BitConverter.GetBytes(Tick_Volume).CopyTo(lByteArray, 53)
        BitConverter.GetBytes(Total_Volume).CopyTo(lByteArray, 57)

        BitConverter.GetBytes(ConvertOtherForTransport(CI)).CopyTo(lByteArray, 65)
        BitConverter.GetBytes(CShort(Int(DS))).CopyTo(lByteArray, 67)

        ' REC sits alone at 69, so RT starts at the odd offset 70.
        lByteArray(69) = Asc(REC)
        BitConverter.GetBytes(ConvertOtherForTransport(RT)).CopyTo(lByteArray, 70)
        BitConverter.GetBytes(ConvertPriceForTransport(Stop_Price)).CopyTo(lByteArray, 72)
        BitConverter.GetBytes(ConvertOtherForTransport(VST)).CopyTo(lByteArray, 76)
        BitConverter.GetBytes(ConvertOtherForTransport(YSG)).CopyTo(lByteArray, 78)
        ' needs to be converted
        BitConverter.GetBytes(CShort(DG)).CopyTo(lByteArray, 80)
        BitConverter.GetBytes(ConvertPriceForTransport(EPS)).CopyTo(lByteArray, 82)
        BitConverter.GetBytes(GRT).CopyTo(lByteArray, 86)
        BitConverter.GetBytes(ConvertOtherForTransport(RS)).CopyTo(lByteArray, 88)
        BitConverter.GetBytes(ConvertOtherForTransport(RV)).CopyTo(lByteArray, 90)
        BitConverter.GetBytes(ConvertSharesSalesForTransport(Sales)).CopyTo(lByteArray, 92)
        BitConverter.GetBytes(ConvertSharesSalesForTransport(Shares)).CopyTo(lByteArray, 96)
        BitConverter.GetBytes(Sales_growth).CopyTo(lByteArray, 100)
        BitConverter.GetBytes(ConvertPriceForTransport(Value_price)).CopyTo(lByteArray, 102)
        BitConverter.GetBytes(ConvertPriceForTransport(DIV)).CopyTo(lByteArray, 106)

        Dim ASCIIEnc As New System.Text.ASCIIEncoding
        ' VV_Symbol must not be Nothing here, or GetBytes throws ArgumentNullException. ASCII
        ' encoding turns each character into one byte, replacing non-ASCII ones with '?', so the
        ' byte count equals Len(VV_Symbol).
        ASCIIEnc.GetBytes(VV_Symbol).CopyTo(lByteArray, 110)

        Return lByteArray


    End Function

    ''' <summary>
    ''' Writes the same 13-byte header as the other serializers, with the mask written last so it
    ''' wins over the time's upper bytes. The array must be at least 13 long, because the 8-byte
    ''' time write reaches index 12.
    ''' </summary>
    Private Sub AddSerializedHeader(ByRef p_Serialized() As Byte, p_ChangedFields As Integer)


        p_Serialized(0) = AllTickMessageType
        BitConverter.GetBytes(VV_ID).CopyTo(p_Serialized, 1)
        BitConverter.GetBytes(MSOfDay).CopyTo(p_Serialized, 5)
        BitConverter.GetBytes(p_ChangedFields).CopyTo(p_Serialized, 9)


    End Sub

    ''' <summary>
    ''' Counts minutes from 1: MSOfDay 0 through 59,999 gives 1, 60,000 gives 2, and 34,200,000
    ''' gives 570 + 1 = 571.
    ''' </summary>
    Public ReadOnly Property MinuteId As Integer
        Get
            Return CInt(Math.Floor(MSOfDay / 60000)) + 1
        End Get
    End Property

    ''' <summary>
    ''' Assigns without marking ChangedFields, so the new value is left out of a following
    ''' GetSerializedData(False) unless another call sets its bit.
    ''' </summary>
    Public Sub SetTotalChange(ByVal value As Decimal)
        Total_Change = value
    End Sub

    ''' <summary>
    ''' Plain stored value. It is not part of any message built or parsed by this class.
    ''' </summary>
    Public Property OfficialClose As Decimal
        Get
            Return _officialClose
        End Get
        Set(value As Decimal)
            _officialClose = value
        End Set
    End Property
End Class
