''' <summary>
''' Holds one row of baseball statistics for a player as plain get/set properties over private
''' fields: name and game details, then batting, pitching and fielding counts and rates. The class
''' computes nothing from its counts except name formatting and the handling of two innings totals,
''' which are kept internally as a single count of thirds and exposed both raw and split into whole
''' innings and leftover outs. Rate values such as AVG, OBP, PERA and FLDP are stored exactly as
''' assigned, so whatever fills the object must set them to match the counts; changing a count later
''' leaves them unchanged. No setter validates its input or depends on call order.
''' </summary>
Public Class StatView

#Region " Member Variables "
  ''' <summary>
  ''' Every field starts at its type's default: Nothing for strings, 0 for counts and rates, and
  ''' DateTime.MinValue for mGameDate, so an unfilled object reads as zeros instead of failing.
  ''' </summary>
  Private mDisplayString As String
  Private mFirstName As String
  Private mLastName As String
  Private mOpponent As String
  Private mSeason As String
  Private mLocation As String
  Private mGame As String
  Private mGameDate As DateTime
  ''' <summary>
  ''' Batting counts. mH, mTB, mXB, mOB and the Single rates below are independent fields, not sums
  ''' kept in step with mSingles, mDoubles, mTriples and mHR, so each must be assigned on its own.
  ''' </summary>
  Private mG As UInt32
  Private mPA As UInt32
  Private mBB As UInt32
  Private mK As UInt32
  Private mSingles As UInt32
  Private mDoubles As UInt32
  Private mTriples As UInt32
  Private mHR As UInt32
  Private mR As UInt32
  Private mRBI As UInt32
  Private mHBP As UInt32
  Private mROE As UInt32
  Private mFC As UInt32
  Private mSB As UInt32
  Private mCS As UInt32
  Private mLOB As UInt32
  Private mSAC As UInt32
  Private mOB As UInt32
  Private mAB As UInt32
  Private mXB As UInt32
  Private mTB As UInt32
  Private mAVG As Single
  Private mOBP As Single
  Private mSBP As Single
  Private mSLG As Single
  Private mH As UInt32
  Private mOPS As Single
  Private mGIDP As UInt32

  ''' <summary>
  ''' Pitching fields, each exposed through a property named like the field without the m prefix,
  ''' except mPGFR, which backs PGFRatio. mPIP holds thirds of an inning, not whole innings; see
  ''' SetPIP.
  ''' </summary>
  Private mPApp As UInt32
  Private mPIP As UInt32
  Private mPBF As UInt32
  Private mPR As UInt32
  Private mPER As UInt32
  Private mPK As UInt32
  Private mPBB As UInt32
  Private mPSingles As UInt32
  Private mPDoubles As UInt32
  Private mPTriples As UInt32
  Private mPHR As UInt32
  Private mPFB As UInt32
  Private mPGB As UInt32
  Private mPHBP As UInt32
  Private mPBalls As UInt32
  Private mPStrikes As UInt32
  Private mPWP As UInt32
  Private mPWins As UInt32
  Private mPLosses As UInt32
  Private mPSaves As UInt32
  Private mPCG As UInt32
  Private mPERA As Single
  Private mPBS As UInt32
  Private mPGFR As Single
  Private mPHold As UInt32
  Private mPWHIP As Single
  Private mPBalk As UInt32

  ''' <summary>
  ''' Fielding fields; mFInn uses the same thirds encoding as mPIP.
  ''' </summary>
  Private mFInn As UInt32
  Private mFTC As UInt32
  Private mFPO As UInt32
  Private mFA As UInt32
  Private mFDP As UInt32
  Private mFE As UInt32
  Private mFSB As UInt32
  Private mFCS As UInt32
  Private mFPB As UInt32
  Private mFLDP As Single
  Private mFRange As Single

  ''' <summary>
  ''' Explicitly zero, the same as the Integer default; the class only stores it and never reads it
  ''' for any ordering of its own.
  ''' </summary>
  Private mSortOrder As Integer = 0

#End Region


#Region " Properties "


  Public Property SortOrder() As Integer
    Get
      Return mSortOrder
    End Get
    Set(ByVal value As Integer)
      mSortOrder = value
    End Set
  End Property
  ''' <summary>
  ''' Free text set by callers; nothing in this class fills it in or builds it from the other
  ''' fields.
  ''' </summary>
  Public Property DisplayString() As String
    Get
      Return mDisplayString
    End Get
    Set(ByVal value As String)
      mDisplayString = value
    End Set
  End Property

  ''' <summary>
  ''' Joins first and last name with one space. VB string concatenation treats an unset (Nothing)
  ''' name as empty, so a missing first name gives a leading space instead of an exception.
  ''' </summary>
  Public ReadOnly Property PlayerName() As String
    Get
      Return mFirstName + " " + mLastName
    End Get
  End Property

  ''' <summary>
  ''' Returns exactly the same string as PlayerName.
  ''' </summary>
  Public ReadOnly Property Player() As String
    Get
      Return mFirstName + " " + mLastName
    End Get
  End Property

  Public Property FirstName() As String
    Get
      Return mFirstName
    End Get
    Set(ByVal Value As String)
      mFirstName = Value
    End Set
  End Property

  Public Property LastName() As String
    Get
      Return mLastName
    End Get
    Set(ByVal Value As String)
      mLastName = Value
    End Set
  End Property

  ''' <summary>
  ''' Last name first, so ordinary string sorting groups players by surname: FirstName "Ann" and
  ''' LastName "Lee" give "Lee, Ann".
  ''' </summary>
  Public ReadOnly Property SortablePlayerName() As String
    Get
      Return mLastName + ", " + mFirstName
    End Get
  End Property

  Public Property Opponent() As String
    Get
      Return mOpponent
    End Get
    Set(ByVal Value As String)
      mOpponent = Value
    End Set
  End Property

  ''' <summary>
  ''' A DateTime value, so it is never Nothing; if it is never set, it reads as DateTime.MinValue.
  ''' </summary>
  Public Property GameDate() As DateTime
    Get
      Return mGameDate
    End Get
    Set(ByVal Value As DateTime)
      mGameDate = Value
    End Set
  End Property

  Public Property Season() As String
    Get
      Return mSeason
    End Get
    Set(ByVal Value As String)
      mSeason = Value
    End Set
  End Property

  Public Property Location() As String
    Get
      Return mLocation
    End Get
    Set(ByVal Value As String)
      mLocation = Value
    End Set
  End Property

  Public Property Game() As String
    Get
      Return mGame
    End Get
    Set(ByVal Value As String)
      mGame = Value
    End Set
  End Property
  Public Property G() As UInt32
    Get
      Return mG
    End Get
    Set(ByVal Value As UInt32)
      mG = Value
    End Set
  End Property
  Public Property PA() As UInt32
    Get
      Return mPA
    End Get
    Set(ByVal Value As UInt32)
      mPA = Value
    End Set
  End Property
  Public Property AB() As UInt32
    Get
      Return mAB
    End Get
    Set(ByVal Value As UInt32)
      mAB = Value
    End Set
  End Property
  Public Property BB() As UInt32
    Get
      Return mBB
    End Get
    Set(ByVal Value As UInt32)
      mBB = Value
    End Set
  End Property
  Public Property K() As UInt32
    Get
      Return mK
    End Get
    Set(ByVal Value As UInt32)
      mK = Value
    End Set
  End Property
  Public Property H() As UInt32
    Get
      Return mH
    End Get
    Set(ByVal Value As UInt32)
      mH = Value
    End Set
  End Property
  Public Property Singles() As UInt32
    Get
      Return mSingles
    End Get
    Set(ByVal Value As UInt32)
      mSingles = Value
    End Set
  End Property
  Public Property GIDP() As UInt32
    Get
      Return mGIDP
    End Get
    Set(ByVal Value As UInt32)
      mGIDP = Value
    End Set
  End Property
  Public Property Doubles() As UInt32
    Get
      Return mDoubles
    End Get
    Set(ByVal Value As UInt32)
      mDoubles = Value
    End Set
  End Property
  Public Property Triples() As UInt32
    Get
      Return mTriples
    End Get
    Set(ByVal Value As UInt32)
      mTriples = Value
    End Set
  End Property
  Public Property HR() As UInt32
    Get
      Return mHR
    End Get
    Set(ByVal Value As UInt32)
      mHR = Value
    End Set
  End Property
  Public Property R() As UInt32
    Get
      Return mR
    End Get
    Set(ByVal Value As UInt32)
      mR = Value
    End Set
  End Property
  Public Property RBI() As UInt32
    Get
      Return mRBI
    End Get
    Set(ByVal Value As UInt32)
      mRBI = Value
    End Set
  End Property
  Public Property HBP() As UInt32
    Get
      Return mHBP
    End Get
    Set(ByVal Value As UInt32)
      mHBP = Value
    End Set
  End Property
  Public Property ROE() As UInt32
    Get
      Return mROE
    End Get
    Set(ByVal Value As UInt32)
      mROE = Value
    End Set
  End Property
  Public Property FC() As UInt32
    Get
      Return mFC
    End Get
    Set(ByVal Value As UInt32)
      mFC = Value
    End Set
  End Property
  Public Property SB() As UInt32
    Get
      Return mSB
    End Get
    Set(ByVal Value As UInt32)
      mSB = Value
    End Set
  End Property
  Public Property LOB() As UInt32
    Get
      Return mLOB
    End Get
    Set(ByVal Value As UInt32)
      mLOB = Value
    End Set
  End Property
  Public Property CS() As UInt32
    Get
      Return mCS
    End Get
    Set(ByVal Value As UInt32)
      mCS = Value
    End Set
  End Property
  Public Property SAC() As UInt32
    Get
      Return mSAC
    End Get
    Set(ByVal Value As UInt32)
      mSAC = Value
    End Set
  End Property
  Public Property OB() As UInt32
    Get
      Return mOB
    End Get
    Set(ByVal Value As UInt32)
      mOB = Value
    End Set
  End Property
  ''' <summary>
  ''' Stored as given. AB and H are not consulted, so the caller computes this value and handles any
  ''' division by zero.
  ''' </summary>
  Public Property AVG() As Single
    Get
      Return mAVG
    End Get
    Set(ByVal Value As Single)
      mAVG = Value
    End Set
  End Property
  Public Property OBP() As Single
    Get
      Return mOBP
    End Get
    Set(ByVal Value As Single)
      mOBP = Value
    End Set
  End Property
  Public Property SLG() As Single
    Get
      Return mSLG
    End Get
    Set(ByVal Value As Single)
      mSLG = Value
    End Set
  End Property
  Public Property SBP() As Single
    Get
      Return mSBP
    End Get
    Set(ByVal Value As Single)
      mSBP = Value
    End Set
  End Property
  Public Property TB() As UInt32
    Get
      Return mTB
    End Get
    Set(ByVal Value As UInt32)
      mTB = Value
    End Set
  End Property
  Public Property XB() As UInt32
    Get
      Return mXB
    End Get
    Set(ByVal Value As UInt32)
      mXB = Value
    End Set
  End Property
  ''' <summary>
  ''' Not derived from OBP and SLG here; assign it along with them, or it keeps its old value.
  ''' </summary>
  Public Property OPS() As Single
    Get
      Return mOPS
    End Get
    Set(ByVal Value As Single)
      mOPS = Value
    End Set
  End Property


  Public Property PApp() As UInt32
    Get
      Return mPApp
    End Get
    Set(ByVal Value As UInt32)
      mPApp = Value
    End Set
  End Property

  ''' <summary>
  ''' Raw total in thirds of an inning. Assigning it directly has the same effect as SetPIP with
  ''' Inns*3 + Outs already worked out.
  ''' </summary>
  Public Property PIP() As UInt32
    Get
      Return mPIP
    End Get
    Set(ByVal Value As UInt32)
      mPIP = Value
    End Set
  End Property

  Public ReadOnly Property PIPInnings() As UInt32
    Get
      ' Integer division drops the leftover outs: a raw value of 17 gives 5.
      Return mPIP \ 3
    End Get
  End Property

  Public ReadOnly Property PIPOuts() As UInt32
    Get
      ' Remainder after the whole innings, always 0, 1 or 2: a raw value of 17 gives 2.
      Return mPIP Mod 3
    End Get
  End Property

  Public ReadOnly Property PIPString() As String
    Get
      ' Builds the usual innings notation, where the digit after the point counts outs, not
      ' tenths: 17 / 3 is 5.666..., floored to 5, then joined with 17 Mod 3 to give "5.2". The "."
      ' is a literal, so it does not depend on culture settings.
      Return (Decimal.Floor(New Decimal(mPIP / 3))).ToString + "." + (mPIP Mod 3).ToString
    End Get
  End Property

  Public Sub SetPIP(ByVal Inns As UInt32, ByVal Outs As UInt32)
    ' Packs innings and outs into thirds: SetPIP(5, 2) stores 17. Outs of 3 or more are not
    ' rejected but roll into innings on read, so SetPIP(5, 4) stores 19 and reads back as "6.1".
    ' With VB's default integer overflow checking, a total above UInt32.MaxValue raises an
    ' OverflowException.
    mPIP = (Inns * 3) + Outs
  End Sub

  Public Property PBF() As UInt32
    Get
      Return mPBF
    End Get
    Set(ByVal Value As UInt32)
      mPBF = Value
    End Set
  End Property

  Public Property PR() As UInt32
    Get
      Return mPR
    End Get
    Set(ByVal Value As UInt32)
      mPR = Value
    End Set
  End Property

  Public Property PER() As UInt32
    Get
      Return mPER
    End Get
    Set(ByVal Value As UInt32)
      mPER = Value
    End Set
  End Property

  Public Property PK() As UInt32
    Get
      Return mPK
    End Get
    Set(ByVal Value As UInt32)
      mPK = Value
    End Set
  End Property

  Public Property PBB() As UInt32
    Get
      Return mPBB
    End Get
    Set(ByVal Value As UInt32)
      mPBB = Value
    End Set
  End Property



  Public Property PSingles() As UInt32
    Get
      Return mPSingles
    End Get
    Set(ByVal Value As UInt32)
      mPSingles = Value
    End Set
  End Property

  Public Property PDoubles() As UInt32
    Get
      Return mPDoubles
    End Get
    Set(ByVal Value As UInt32)
      mPDoubles = Value
    End Set
  End Property

  Public Property PTriples() As UInt32
    Get
      Return mPTriples
    End Get
    Set(ByVal Value As UInt32)
      mPTriples = Value
    End Set
  End Property

  Public Property PHR() As UInt32
    Get
      Return mPHR
    End Get
    Set(ByVal Value As UInt32)
      mPHR = Value
    End Set
  End Property

  Public Property PFB() As UInt32
    Get
      Return mPFB
    End Get
    Set(ByVal Value As UInt32)
      mPFB = Value
    End Set
  End Property

  Public Property PGB() As UInt32
    Get
      Return mPGB
    End Get
    Set(ByVal Value As UInt32)
      mPGB = Value
    End Set
  End Property

  Public Property PHBP() As UInt32
    Get
      Return mPHBP
    End Get
    Set(ByVal Value As UInt32)
      mPHBP = Value
    End Set
  End Property

  Public Property PBalls() As UInt32
    Get
      Return mPBalls
    End Get
    Set(ByVal Value As UInt32)
      mPBalls = Value
    End Set
  End Property

  Public Property PStrikes() As UInt32
    Get
      Return mPStrikes
    End Get
    Set(ByVal Value As UInt32)
      mPStrikes = Value
    End Set
  End Property

  Public Property PWP() As UInt32
    Get
      Return mPWP
    End Get
    Set(ByVal Value As UInt32)
      mPWP = Value
    End Set
  End Property

  Public Property PWins() As UInt32
    Get
      Return mPWins
    End Get
    Set(ByVal Value As UInt32)
      mPWins = Value
    End Set
  End Property

  Public Property PLosses() As UInt32
    Get
      Return mPLosses
    End Get
    Set(ByVal Value As UInt32)
      mPLosses = Value
    End Set
  End Property

  Public Property PSaves() As UInt32
    Get
      Return mPSaves
    End Get
    Set(ByVal Value As UInt32)
      mPSaves = Value
    End Set
  End Property

  Public Property PCG() As UInt32
    Get
      Return mPCG
    End Get
    Set(ByVal Value As UInt32)
      mPCG = Value
    End Set
  End Property

  ''' <summary>
  ''' Stored as given. It is not computed from PER and PIP here, so the caller handles the
  ''' zero-innings case.
  ''' </summary>
  Public Property PERA() As Single
    Get
      Return mPERA
    End Get
    Set(ByVal Value As Single)
      mPERA = Value
    End Set
  End Property

  Public Property PBS() As UInt32
    Get
      Return mPBS
    End Get
    Set(ByVal Value As UInt32)
      mPBS = Value
    End Set
  End Property

  ''' <summary>
  ''' Backed by mPGFR. Like the other Single rates, it is not derived from PGB and PFB.
  ''' </summary>
  Public Property PGFRatio() As Single
    Get
      Return mPGFR
    End Get
    Set(ByVal Value As Single)
      mPGFR = Value
    End Set
  End Property

  Public Property PHold() As UInt32
    Get
      Return mPHold
    End Get
    Set(ByVal Value As UInt32)
      mPHold = Value
    End Set
  End Property

  ''' <summary>
  ''' Not computed from PBB, the hit counts or PIP; whatever fills the object sets it.
  ''' </summary>
  Public Property PWHIP() As Single
    Get
      Return mPWHIP
    End Get
    Set(ByVal Value As Single)
      mPWHIP = Value
    End Set
  End Property

  Public Property PBalk() As UInt32
    Get
      Return mPBalk
    End Get
    Set(ByVal Value As UInt32)
      mPBalk = Value
    End Set
  End Property

  ' **** FIELDING  *****
  Public Property FInn() As UInt32
    Get
      Return mFInn
    End Get
    Set(ByVal Value As UInt32)
      mFInn = Value
    End Set
  End Property
  ''' <summary>
  ''' FInnInnings, FInnOuts, FInnString and SetFInn mirror the PIP members over mFInn: SetFInn(8, 1)
  ''' stores 25, which reads back as 8 innings, 1 out and "8.1".
  ''' </summary>
  Public ReadOnly Property FInnInnings() As UInt32
    Get
      Return mFInn \ 3
    End Get
  End Property
  Public ReadOnly Property FInnOuts() As UInt32
    Get
      Return mFInn Mod 3
    End Get
  End Property

  Public ReadOnly Property FInnString() As String
    Get
      ' Same floor-and-remainder formatting as PIPString; a raw FInn of 2 gives "0.2".
      Return (Decimal.Floor(New Decimal(mFInn / 3))).ToString + "." + (mFInn Mod 3).ToString
    End Get
  End Property
  Public Sub SetFInn(ByVal Inns As UInt32, ByVal Outs As UInt32)
    ' As in SetPIP, outs of 3 or more are accepted and roll into innings when read back.
    mFInn = (Inns * 3) + Outs
  End Sub
  Public Property FTC() As UInt32
    Get
      Return mFTC
    End Get
    Set(ByVal Value As UInt32)
      mFTC = Value
    End Set
  End Property

  Public Property FPO() As UInt32
    Get
      Return mFPO
    End Get
    Set(ByVal Value As UInt32)
      mFPO = Value
    End Set
  End Property
  Public Property FA() As UInt32
    Get
      Return mFA
    End Get
    Set(ByVal Value As UInt32)
      mFA = Value
    End Set
  End Property

  Public Property FDP() As UInt32
    Get
      Return mFDP
    End Get
    Set(ByVal Value As UInt32)
      mFDP = Value
    End Set
  End Property

  Public Property FE() As UInt32
    Get
      Return mFE
    End Get
    Set(ByVal Value As UInt32)
      mFE = Value
    End Set
  End Property

  Public Property FSB() As UInt32
    Get
      Return mFSB
    End Get
    Set(ByVal Value As UInt32)
      mFSB = Value
    End Set
  End Property

  Public Property FCS() As UInt32
    Get
      Return mFCS
    End Get
    Set(ByVal Value As UInt32)
      mFCS = Value
    End Set
  End Property

  Public Property FPB() As UInt32
    Get
      Return mFPB
    End Get
    Set(ByVal Value As UInt32)
      mFPB = Value
    End Set
  End Property
  ''' <summary>
  ''' Stored as given, not computed from FPO, FA or FE; set it again whenever those counts change.
  ''' </summary>
  Public Property FLDP() As Single
    Get
      Return mFLDP
    End Get
    Set(ByVal Value As Single)
      mFLDP = Value
    End Set
  End Property
  ''' <summary>
  ''' Like FLDP, a Single supplied by the caller with no link to FInn or the other fielding counts.
  ''' </summary>
  Public Property FRange() As Single
    Get
      Return mFRange
    End Get
    Set(ByVal Value As Single)
      mFRange = Value
    End Set
  End Property

#End Region

End Class
