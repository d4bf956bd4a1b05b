''' <summary>
''' Calculates an electricity bill as a basic capacity charge plus an energy charge plus a penalty
''' for demand above contracted capacity, under a three-period tariff (Two) and a four-period tariff
''' (Three). Each class keeps its rates in shared two-element Double arrays. The arrays are indexed
''' by SupplyType and exposed through shared read/write properties, so a rate changed through a
''' setter stays in force for every later calculation in the process. Each Caculate picks summer or
''' non-summer rates and returns the total. It also writes the three parts back through ByRef
''' parameters. Its private OverFeeCount prices each period's excess demand at twice the rate within
''' a 10% band and three times beyond it.
''' </summary>
Public Class FeeCalculate
    ''' <summary>
    ''' The members have the values 0 and 1, and every rate property uses them directly as the array
    ''' index. So the first element of each array is the HighPress rate and the second is the
    ''' HyperPress rate.
    ''' </summary>
    Public Enum SupplyType
        HighPress
        HyperPress
    End Enum

    ''' <summary>
    ''' Returns an argument only when it is strictly larger than both others and above zero,
    ''' otherwise 0. For example (120, 80, 90) gives 120, but (120, 120, 90) gives 0 because the
    ''' largest value is shared, and (-5, -3, -1) gives 0 because none is positive.
    ''' </summary>
    Private Overloads Shared Function MaxOverKW(ByVal KW1 As Decimal, ByVal KW2 As Decimal, ByVal KW3 As Decimal) As Decimal
        If KW1 > KW2 And KW1 > KW3 And KW1 > 0 Then
            Return KW1
        ElseIf KW2 > KW1 And KW2 > KW3 And KW2 > 0 Then
            Return KW2
        ElseIf KW3 > KW1 And KW3 > KW2 And KW3 > 0 Then
            Return KW3
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Bills a three-period tariff (peak, Saturday half-price, off-peak). Caculate reads every rate
    ''' through the properties below rather than from the arrays directly.
    ''' </summary>
    Public Class Two
        'NumForWichtCounter|
        '須注意：資料以kw為計算單位!
        '固定型式的參數

        Private Shared _Sum_Basic_Demand As Double() = {223.6, 217.3},
                       _Sum_Baisc_SatHalfDemand As Double() = {44.7, 43.4},
                       _Sum_Basic_OffDemand As Double() = {44.7, 43.4},
                       _NoSum_Baisc_Demand As Double() = {166.9, 160.6},
                       _NoSum_Basic_NoSumDemand As Double() = {166.9, 160.6},
                       _NoSum_Basic_SatHalfDemand As Double() = {33.3, 32.1},
                       _NoSum_Basic_OffDemand As Double() = {33.3, 32.1},
                       _Sum_Flow_Top As Double() = {3.13, 3.07},
                       _Sum_Flow_SatHalf As Double() = {2.09, 1.95},
                       _Sum_Flow_Off As Double() = {1.45, 1.4},
                       _NoSum_Flow_Top As Double() = {3.02, 2.96},
                       _NoSum_FLow_SatHalf As Double() = {1.99, 1.83},
                       _NoSum_Flow_Off As Double() = {1.34, 1.29}

        '夏月(6月~9月): 周六,周日較平常日費率便宜的低壓,高壓,特高壓,

        Public Shared Property Sum_Basic_Demand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Reads the element selected by SupplyType, which is HighPress when omitted. An
                ' integer cast to SupplyType outside 0 and 1 throws IndexOutOfRangeException.
                Return _Sum_Basic_Demand(SupplyType)
            End Get
            Set(ByVal value As Double)
                ' Writes into the Shared array. The new rate applies to every later Two.Caculate
                ' call until it is set again, and Three keeps its own separate arrays.
                _Sum_Basic_Demand(SupplyType) = value
            End Set
        End Property

        '夏月賸餘時間降半價較平常日費率便宜的低壓,高壓,特高壓,
        Public Shared Property Sum_Basic_SatHalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' In summer this rate is charged on the part of SatHalfCapacity plus OffCapacity
                ' that exceeds half of NormalCapacity plus NoSumCapacity. It also prices Saturday
                ' half-price over-contract demand.
                Return _Sum_Baisc_SatHalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Baisc_SatHalfDemand(SupplyType) = value
            End Set
        End Property
        Public Shared Property Sum_Basic_OffDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Read only as the price for off-peak over-contract demand in the summer branch;
                ' the summer basic fee does not use it.
                Return _Sum_Basic_OffDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Basic_OffDemand(SupplyType) = value
            End Set
        End Property

        '非夏月:全年平日(周一至周五)選用選用尖峰離峰時間電燈之週日較一  般電燈便宜的高壓,特高壓
        Public Shared Property NoSum_Basic_Demand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Outside summer this rate is charged on NormalCapacity and NoSumCapacity
                ' together, and it also prices peak overage.
                Return _NoSum_Baisc_Demand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Baisc_Demand(SupplyType) = value
            End Set
        End Property
        '非夏月:全年平日(周一至周五)選用選用尖峰離峰時間電燈之週六日賸餘時間降半價
        Public Shared Property NoSum_Basic_NoSumDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Basic_NoSumDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_NoSumDemand(SupplyType) = value
            End Set
        End Property
        '非夏月:全年平日(周一至周五)選用選用尖峰離峰時間電燈之賸餘時間降半價
        Public Shared Property NoSum_Basic_SatHalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Non-summer counterpart of the Saturday half-price rate. It is used both for the
                ' surplus-capacity charge and for Saturday overage.
                Return _NoSum_Basic_SatHalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_SatHalfDemand(SupplyType) = value
            End Set
        End Property
        '非夏月:全年平日(周一至周五)選用選用尖峰離峰時間電燈之離峰降半價
        Public Shared Property NoSum_Basic_OffDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Used only as the price for off-peak overage outside summer.
                Return _NoSum_Basic_OffDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_OffDemand(SupplyType) = value
            End Set
        End Property

        '夏月 選用週六日及離峰時間的流動電費
        Public Shared Property Sum_Flow_Top(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Energy rates per unit of usage: Caculate multiplies each one by the matching
                ' usage count, with no threshold or tiering.
                Return _Sum_Flow_Top(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Top(SupplyType) = value
            End Set
        End Property
        '夏月 賸餘時間降半
        Public Shared Property Sum_Flow_SatHalf(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Flow_SatHalf(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_SatHalf(SupplyType) = value
            End Set
        End Property

        '夏月 離峰降半
        Public Shared Property Sum_Flow_Off(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Flow_Off(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Off(SupplyType) = value
            End Set
        End Property

        '非夏月 選用週六日及離峰時間的流動電費
        Public Shared Property NoSum_Flow_Top(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Flow_Top(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Flow_Top(SupplyType) = value
            End Set
        End Property
        '非夏月 賸餘時間降半
        Public Shared Property NoSum_Flow_SatHalf(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_FLow_SatHalf(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_FLow_SatHalf(SupplyType) = value
            End Set
        End Property
        '非夏月 離峰降半
        Public Shared Property NoSum_Flow_Off(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Flow_Off(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Flow_Off(SupplyType) = value
            End Set
        End Property


        ''' <summary>
        ''' Usage and demand inputs are whole Integer values. The ByRef outputs are overwritten, not
        ''' added to, and the return value is their sum. Summer selects the Sum_ rates, otherwise
        ''' the NoSum_ rates are used.
        ''' </summary>
        Public Shared Function Caculate(ByVal SupplyType As SupplyType, ByVal Summer As Boolean,
                                        ByVal TopUse As Integer, ByVal SatHalfUse As Integer, ByVal OffUse As Integer,
                                        ByVal MaxTopDemand As Integer, ByVal MaxSatHalfDemand As Integer, ByVal MaxOffDemand As Integer,
                                        ByVal NormalCapacity As Integer, ByVal NoSumCapacity As Integer, ByVal SatHalfCapacity As Integer, ByVal OffCapacity As Integer,
                                        Optional ByRef BasicFee As Double = 0, Optional ByRef FlowFee As Double = 0, Optional ByRef OverFee As Double = 0) As Double

            ' These hold each period's demand above contract, floored at zero. Each is measured
            ' against the contracted capacity plus the excess already counted in earlier periods,
            ' so one spike is not charged twice.
            Dim RealSatHalfDemand As Integer
            Dim RealOffDemand As Integer
            Dim RealTopDemand As Integer

            ' Summer charges the full demand rate on NormalCapacity only, whereas the other branch
            ' charges it on NormalCapacity plus NoSumCapacity. In summer NoSumCapacity enters only
            ' through the half allowance and the overage thresholds.
            If Summer = True Then
                ' SatHalfCapacity plus OffCapacity is free up to half of NormalCapacity plus
                ' NoSumCapacity, and only the surplus, floored at zero, is charged. For HighPress
                ' with Normal 100, NoSum 20, SatHalf 50 and Off 30, the surplus is 80 − 60 = 20,
                ' so BasicFee = 223.6 × 100 + 44.7 × 20 = 23254. IIf evaluates both branches and
                ' returns Object, so the product is late bound.
                BasicFee = Sum_Basic_Demand(SupplyType) * NormalCapacity +
                           Sum_Basic_SatHalfDemand(SupplyType) * IIf(SatHalfCapacity + OffCapacity - (NormalCapacity + NoSumCapacity) * 0.5 <= 0, 0,
                                                                     SatHalfCapacity + OffCapacity - (NormalCapacity + NoSumCapacity) * 0.5)

                ' HighPress example: 1000 × 3.13 + 500 × 2.09 + 2000 × 1.45 = 3130 + 1045 + 2900 =
                ' 7075.
                FlowFee = TopUse * Sum_Flow_Top(SupplyType) + SatHalfUse * Sum_Flow_SatHalf(SupplyType) + OffUse * Sum_Flow_Off(SupplyType)


                '計算超約容量:
                RealTopDemand = IIf(MaxTopDemand - NormalCapacity < 0, 0, MaxTopDemand - NormalCapacity)
                ' The threshold includes RealTopDemand so that peak excess already charged is not
                ' counted again. With Normal 100, NoSum 20 and SatHalf 50, a MaxTopDemand of 115
                ' gives RealTopDemand 15, and then a MaxSatHalfDemand of 190 gives 190 − (170 +
                ' 15) = 5.
                RealSatHalfDemand = IIf(MaxSatHalfDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + RealTopDemand) < 0, 0, MaxSatHalfDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + RealTopDemand))
                ' Continuing the example, OffCapacity 30 raises the threshold to 200 + 15 + 5 =
                ' 220. A MaxOffDemand of 220 then gives 0, and 230 gives 10.
                RealOffDemand = IIf(MaxOffDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealSatHalfDemand) < 0, 0, MaxOffDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealSatHalfDemand))

                ' Each period's excess is priced at that period's basic rate. Its 10% band is
                ' taken from the cumulative capacity up to that period, so the band widens from
                ' peak to off-peak. Integer and Double arguments are converted to Decimal.
                OverFee = OverFeeCount(RealTopDemand, NormalCapacity, Sum_Basic_Demand(SupplyType)) +
                          OverFeeCount(RealSatHalfDemand, NormalCapacity + NoSumCapacity + SatHalfCapacity, Sum_Basic_SatHalfDemand(SupplyType)) +
                          OverFeeCount(RealOffDemand, NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity, Sum_Basic_OffDemand(SupplyType))
            Else
                ' With the capacities from the summer example, HighPress gives 166.9 × 120 + 33.3
                ' × 20 = 20028 + 666 = 20694.
                BasicFee = NoSum_Basic_Demand(SupplyType) * (NormalCapacity + NoSumCapacity) +
                           NoSum_Basic_SatHalfDemand(SupplyType) * IIf(SatHalfCapacity + OffCapacity - (NormalCapacity + NoSumCapacity) * 0.5 <= 0, 0,
                                                                       SatHalfCapacity + OffCapacity - (NormalCapacity + NoSumCapacity) * 0.5)

                ' Same per-unit sum as in summer, using the non-summer energy rates.
                FlowFee = TopUse * NoSum_Flow_Top(SupplyType) + SatHalfUse * NoSum_Flow_SatHalf(SupplyType) + OffUse * NoSum_Flow_Off(SupplyType)


                '計算超約容量:
                RealTopDemand = IIf(MaxTopDemand - (NormalCapacity + NoSumCapacity) < 0, 0, MaxTopDemand - (NormalCapacity + NoSumCapacity))
                ' The chaining is the same as in summer; only the peak threshold differs, being
                ' NormalCapacity plus NoSumCapacity rather than NormalCapacity alone.
                RealSatHalfDemand = IIf(MaxSatHalfDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + RealTopDemand) < 0, 0, MaxSatHalfDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + RealTopDemand))
                RealOffDemand = IIf(MaxOffDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealSatHalfDemand) < 0, 0, MaxOffDemand - (NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealSatHalfDemand))

                ' The peak band here is 10% of NormalCapacity plus NoSumCapacity, matching the
                ' threshold used for RealTopDemand.
                OverFee = OverFeeCount(RealTopDemand, NormalCapacity + NoSumCapacity, NoSum_Basic_Demand(SupplyType)) +
                          OverFeeCount(RealSatHalfDemand, NormalCapacity + NoSumCapacity + SatHalfCapacity, NoSum_Basic_SatHalfDemand(SupplyType)) +
                          OverFeeCount(RealOffDemand, NormalCapacity + NoSumCapacity + SatHalfCapacity + OffCapacity, NoSum_Basic_OffDemand(SupplyType))
            End If
            ' The Decimal OverFee is converted back to Double when it is added.
            Return BasicFee + FlowFee + OverFee
        End Function
        ''' <summary>
        ''' Prices one period's excess: kW within 10% of Cap pay twice Price, and kW beyond that pay
        ''' three times Price. An OverKw of zero yields 0 through the second branch.
        ''' </summary>
        Private Overloads Shared Function OverFeeCount(ByVal OverKw As Decimal, ByVal Cap As Decimal, ByVal Price As Decimal) As Decimal
            Dim OverFee As Decimal
            If OverKw < 0 Then
                Return 0
            Else
                OverFee = 0
                ' CInt rounds halves to even, so the band is whole kW: a Cap of 125 gives 12.5 →
                ' 12, and 135 gives 13.5 → 14.
                Cap = CInt(Cap * 0.1)
                If OverKw > Cap Then
                    ' OverKw 15 against a Cap of 100 gives a band of 10, so the fee is (10 × 2 + 5
                    ' × 3) × 223.6 = 35 × 223.6 = 7826.
                    OverFee = ((Cap * 2) + ((OverKw - Cap) * 3)) * Price
                Else
                    ' OverKw 5 against a Cap of 100 stays within the band, giving 5 × 2 × 223.6 =
                    ' 2236.
                    OverFee = (OverKw * 2) * Price
                End If
                Return OverFee
            End If

        End Function
    End Class
    ''' <summary>
    ''' Bills a four-period tariff that adds a half-load period after peak. In summer, IFFix chooses
    ''' between two peak energy rates; otherwise the structure follows Two.
    ''' </summary>
    Public Class Three
        '固定型式的參數
        Private Shared _Sum_Basic_Demand As Double() = {223.6, 217.3},
                       _Sum_Baic_HalfDemand As Double() = {166.9, 160.6},
                       _Sum_Baisc_SatHalfDemand As Double() = {44.7, 43.4},
                       _Sum_Basic_OffDemand As Double() = {44.7, 43.4},
                       _NoSum_Baisc_Demand As Double() = {166.9, 160.6},
                       _NoSum_Basic_HalfDemand As Double() = {166.9, 160.6},
                       _NoSum_Basic_SatHalfDemand As Double() = {33.3, 32.1},
                       _NoSum_Basic_OffDemand As Double() = {33.3, 32.1},
                       _Sum_Flow_Top As Double() = {4.26, 4.21},
                       _Sum_Flow_Half As Double() = {2.7, 2.66},
                       _Sum_Flow_SatHalf As Double() = {1.8, 1.67},
                       _Sum_Flow_Off As Double() = {1.35, 1.3},
                       _Sum_Flow_Top_IfNoFix As Double() = {7.22, 7.16},
                       _NoSum_Flow_Half As Double() = {2.62, 2.58},
                       _NoSum_Flow_SatHalf As Double() = {1.71, 1.58},
                       _NoSum_Flow_Off As Double() = {1.27, 1.22}

        '夏月(6月~9月)及其加結束後之連續3日:周六,周日較平常日費率便宜的時間
        Public Shared Property Sum_Basic_Demand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Basic_Demand(SupplyType)
            End Get
            Set(ByVal value As Double)
                ' Shared write that affects every later Three.Caculate call; Two's arrays are not
                ' touched.
                _Sum_Basic_Demand(SupplyType) = value
            End Set
        End Property
        '夏月(6月~9月)及其加結束後之連續3日:周六,周日較平常日費率便宜的半滿載時間
        Public Shared Property Sum_Basic_HalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' In summer this rate is charged on HalfCapacity and also prices half-period
                ' overage.
                Return _Sum_Baic_HalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Baic_HalfDemand(SupplyType) = value
            End Set
        End Property
        '夏月(6月~9月)及其加結束後之連續3日:賸餘時間降半價較平常日費率便宜的時間
        Public Shared Property Sum_Basic_SatHalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Baisc_SatHalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Baisc_SatHalfDemand(SupplyType) = value
            End Set
        End Property
        '夏月(6月~9月)及其加結束後之連續3日:賸餘時間較平常日費率便宜的離峰時間
        Public Shared Property Sum_Basic_OffDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Used only as the summer price for off-peak overage.
                Return _Sum_Basic_OffDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Basic_OffDemand(SupplyType) = value
            End Set
        End Property

        '其餘期間選擇周六,日較平常日費率便宜之時間
        Public Shared Property NoSum_Basic_Demand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Outside summer this rate prices only the peak overage, whose quantity Caculate
                ' forces to zero there.
                Return _NoSum_Baisc_Demand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Baisc_Demand(SupplyType) = value
            End Set
        End Property

        '其餘期間選擇周六,日較平常日費率便宜之半滿載時間
        Public Shared Property NoSum_Basic_HalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Outside summer this single rate is charged on NormalCapacity plus HalfCapacity
                ' together.
                Return _NoSum_Basic_HalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_HalfDemand(SupplyType) = value
            End Set
        End Property
        '其餘期間選擇周六,日賸餘時間降半價較平常日費率便宜之時間
        Public Shared Property NoSum_Basic_SatHalfDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Basic_SatHalfDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_SatHalfDemand(SupplyType) = value
            End Set
        End Property

        '其餘期間選擇周六,日賸餘時間較平常日費率便宜之離峰時間
        Public Shared Property NoSum_Basic_OffDemand(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Basic_OffDemand(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Basic_OffDemand(SupplyType) = value
            End Set
        End Property

        '夏月之流動電費標準  選用第三段流動電費

        Public Shared Property Sum_Flow_Top(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Summer peak energy rate, used only when IFFix is True.
                Return _Sum_Flow_Top(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Top(SupplyType) = value
            End Set
        End Property

        '夏月之流動電費 半滿載時間流動電費
        Public Shared Property Sum_Flow_Half(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Flow_Half(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Half(SupplyType) = value
            End Set
        End Property

        '夏月之流動電費 賸餘時間降半價時間用電計費時段之用量, 按平常日費率之賸餘時間半價後之流動電費計費
        Public Shared Property Sum_Flow_SatHalf(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Flow_SatHalf(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_SatHalf(SupplyType) = value
            End Set
        End Property

        '夏月之流動電費 賸餘時間離峰時間流動電費
        Public Shared Property Sum_Flow_Off(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _Sum_Flow_Off(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Off(SupplyType) = value
            End Set
        End Property
        Public Shared Property Sum_Flow_Top_IfNoFix(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Summer peak energy rate used when IFFix is False, for example 7.22 for HighPress
                ' instead of 4.26.
                Return _Sum_Flow_Top_IfNoFix(SupplyType)
            End Get
            Set(ByVal value As Double)
                _Sum_Flow_Top_IfNoFix(SupplyType) = value
            End Set
        End Property

        '其餘時期之流動電費標準 第三段流動電費
        Public Shared Property NoSum_Flow_Half(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                ' Outside summer there is no peak energy term, and half-load usage is billed at
                ' this rate.
                Return _NoSum_Flow_Half(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Flow_Half(SupplyType) = value
            End Set
        End Property

        '其餘時期之流動電費 賸餘時間降半價時間用電計費時段之用量, 按平常日費率之賸餘時間半價後之流動電費計費
        Public Shared Property NoSum_Flow_SatHalf(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Flow_SatHalf(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Flow_SatHalf(SupplyType) = value
            End Set
        End Property

        '其餘時期之流動電費 賸餘時間離峰時間流動電費
        Public Shared Property NoSum_Flow_Off(Optional ByVal SupplyType As SupplyType = SupplyType.HighPress) As Double
            Get
                Return _NoSum_Flow_Off(SupplyType)
            End Get
            Set(ByVal value As Double)
                _NoSum_Flow_Off(SupplyType) = value
            End Set
        End Property

        ''' <summary>
        ''' Works like Two.Caculate but takes half-load usage, demand and capacity inputs, and an
        ''' IFFix flag that selects the summer peak rate. Outputs come back through the ByRef
        ''' parameters.
        ''' </summary>
        Public Shared Function Caculate(ByVal SupplyType As SupplyType, ByVal Summer As Boolean, ByVal IFFix As Boolean,
                                        ByVal TopUse As Integer, ByVal HalfUse As Integer, ByVal SatHalfUse As Integer, ByVal OffUse As Integer,
                                        ByVal MaxTopDemand As Integer, ByVal MaxHalfDemand As Integer, ByVal MaxSatHalfDemand As Integer, ByVal MaxOffDemand As Integer,
                                        ByVal NormalCapacity As Integer, ByVal HalfCapacity As Integer, ByVal SatHalfCapacity As Integer, ByVal OffCapacity As Integer,
                                        Optional ByRef BasicFee As Double = 0, Optional ByRef FlowFee As Double = 0, Optional ByRef OverFee As Double = 0) As Double

            Dim RealSatHalfDemand As Integer
            Dim RealHalfDemand As Integer
            Dim RealOffDemand As Integer
            Dim RealTopDemand As Integer

            ' Only the summer branch assigns TopFlow; the non-summer energy fee has no peak term.
            Dim TopFlow As Double = 0

            If Summer = True Then

                If IFFix = True Then
                    TopFlow = Sum_Flow_Top(SupplyType)
                Else
                    TopFlow = Sum_Flow_Top_IfNoFix(SupplyType)
                End If


                ' For HighPress with Normal 100, Half 50, SatHalf 40 and Off 60, the surplus is
                ' 100 − 75 = 25. That gives 22360 + 8345 + 1117.5 = 31822.5. The condition is "<
                ' 0" here rather than "<= 0", and both yield 0 at exactly zero.
                BasicFee = Sum_Basic_Demand(SupplyType) * NormalCapacity + Sum_Basic_HalfDemand(SupplyType) * HalfCapacity +
                           Sum_Basic_SatHalfDemand(SupplyType) * IIf(SatHalfCapacity + OffCapacity - (NormalCapacity + HalfCapacity) * 0.5 < 0, 0,
                                                                     SatHalfCapacity + OffCapacity - (NormalCapacity + HalfCapacity) * 0.5)

                ' With IFFix False and a TopUse of 1000, the peak term is 1000 × 7.22 = 7220; with
                ' IFFix True it would be 4260.
                FlowFee = TopUse * TopFlow + HalfUse * Sum_Flow_Half(SupplyType) +
                          SatHalfUse * Sum_Flow_SatHalf(SupplyType) + OffUse * Sum_Flow_Off(SupplyType)

                '計算超約容量:
                RealTopDemand = IIf(MaxTopDemand - NormalCapacity < 0, 0, MaxTopDemand - NormalCapacity)
                ' With Normal 100 and Half 50, a MaxTopDemand of 110 gives RealTopDemand 10. A
                ' MaxHalfDemand of 170 then gives 170 − (150 + 10) = 10.
                RealHalfDemand = IIf(MaxHalfDemand - (NormalCapacity + HalfCapacity + RealTopDemand) < 0, 0, MaxHalfDemand - (NormalCapacity + HalfCapacity + RealTopDemand))
                ' Continuing the example, SatHalfCapacity 40 makes the threshold 190 + 10 + 10 =
                ' 210. The off-peak threshold then adds OffCapacity and RealSatHalfDemand in the
                ' same way.
                RealSatHalfDemand = IIf(MaxSatHalfDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + RealTopDemand + RealHalfDemand) < 0, 0, MaxSatHalfDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + RealTopDemand + RealHalfDemand))
                RealOffDemand = IIf(MaxOffDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealHalfDemand + RealSatHalfDemand) < 0, 0, MaxOffDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealHalfDemand + RealSatHalfDemand))

                ' Half overage uses Cap 150, so the band is 15. A RealHalfDemand of 10 stays
                ' within it and costs 10 × 2 × 166.9 = 3338.
                OverFee = OverFeeCount(RealTopDemand, NormalCapacity, Sum_Basic_Demand(SupplyType)) +
                          OverFeeCount(RealHalfDemand, NormalCapacity + HalfCapacity, Sum_Basic_HalfDemand(SupplyType)) +
                          OverFeeCount(RealSatHalfDemand, NormalCapacity + HalfCapacity + SatHalfCapacity, Sum_Basic_SatHalfDemand(SupplyType)) +
                          OverFeeCount(RealOffDemand, NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity, Sum_Basic_OffDemand(SupplyType))
            Else
                ' Outside summer no peak period is billed. These ByVal reassignments affect only
                ' this call, and setting MaxTopDemand to NormalCapacity makes RealTopDemand zero
                ' below.
                TopUse = 0
                MaxTopDemand = NormalCapacity

                ' With the summer example's capacities, this gives 166.9 × 150 + 33.3 × 25 = 25035
                ' + 832.5 = 25867.5.
                BasicFee = NoSum_Basic_HalfDemand(SupplyType) * (NormalCapacity + HalfCapacity) +
                           NoSum_Basic_SatHalfDemand(SupplyType) * IIf(SatHalfCapacity + OffCapacity - (NormalCapacity + HalfCapacity) * 0.5 < 0, 0,
                                                                     SatHalfCapacity + OffCapacity - (NormalCapacity + HalfCapacity) * 0.5)
                FlowFee = HalfUse * NoSum_Flow_Half(SupplyType) +
                          SatHalfUse * NoSum_Flow_SatHalf(SupplyType) + OffUse * NoSum_Flow_Off(SupplyType)

                '計算超約容量:
                RealTopDemand = IIf(MaxTopDemand - NormalCapacity < 0, 0, MaxTopDemand - NormalCapacity)
                ' RealTopDemand is zero here, so half-load excess is measured against
                ' NormalCapacity plus HalfCapacity alone.
                RealHalfDemand = IIf(MaxHalfDemand - (NormalCapacity + HalfCapacity + RealTopDemand) < 0, 0, MaxHalfDemand - (NormalCapacity + HalfCapacity + RealTopDemand))
                RealSatHalfDemand = IIf(MaxSatHalfDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + RealTopDemand + RealHalfDemand) < 0, 0, MaxSatHalfDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + RealTopDemand + RealHalfDemand))
                RealOffDemand = IIf(MaxOffDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealHalfDemand + RealSatHalfDemand) < 0, 0, MaxOffDemand - (NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity + RealTopDemand + RealHalfDemand + RealSatHalfDemand))

                ' The first term is always 0 here, because OverFeeCount(0, …) returns 0 × 2 ×
                ' Price.
                OverFee = OverFeeCount(RealTopDemand, NormalCapacity, NoSum_Basic_Demand(SupplyType)) +
                          OverFeeCount(RealHalfDemand, NormalCapacity + HalfCapacity, NoSum_Basic_HalfDemand(SupplyType)) +
                          OverFeeCount(RealSatHalfDemand, NormalCapacity + HalfCapacity + SatHalfCapacity, NoSum_Basic_SatHalfDemand(SupplyType)) +
                          OverFeeCount(RealOffDemand, NormalCapacity + HalfCapacity + SatHalfCapacity + OffCapacity, NoSum_Basic_OffDemand(SupplyType))
            End If

            ' Returns the sum of the three ByRef outputs, as in Two.
            Return BasicFee + FlowFee + OverFee
        End Function
        ''' <summary>
        ''' Same pricing as Two.OverFeeCount, but the two copies are independent, so editing one
        ''' leaves the other unchanged.
        ''' </summary>
        Private Overloads Shared Function OverFeeCount(ByVal OverKw As Decimal, ByVal Cap As Decimal, ByVal Price As Decimal) As Decimal
            Dim OverFee As Decimal
            If OverKw < 0 Then
                Return 0
            Else
                OverFee = 0
                ' Rounded to whole kW with half-to-even: a Cap of 150 gives 15, and a Cap of 125
                ' gives 12.
                Cap = CInt(Cap * 0.1)
                If OverKw > Cap Then
                    OverFee = ((Cap * 2) + ((OverKw - Cap) * 3)) * Price
                Else
                    OverFee = (OverKw * 2) * Price
                End If
                Return OverFee
            End If
        End Function

    End Class

End Class
