Imports Newtonsoft.Json

''' <summary>
''' Builds one packing and palletising instruction from a work-order row. Each field is read on its
''' own, so a bad column only resets that field to its default and logs it, and the rest still load.
''' </summary>
Public Class PackingOrder
  Public MachineLine As Short = 0
  Public NrToolCavities As Short = 0
  Public WeightPerProd As Double = 0
  Public NrInInternContainer As Integer = 0 '3.5Aa0, Antal artiklar i inre behållaren 24
  Public NrProdInBox As Integer = 0 '3.5Aa8, Antal artiklar per förpackning 33
  Public NrProdInBag As Integer = 0 '3.6Aa1, Antal artiklar per påse 33
  Public NrBoxOnPallet As Short = 0 '3.6Aa8, Antal förpackn ngar per palle (pappÅTmaskin) 23
  Public NrBagsArcaPallet As Short = 0 'S strategi vid lagring av pall 22
  Public PallPatternBag As Short = 0 'App mönster på påse/TAper 3.5 25
  Public TypeOfCarrier As Short = 0 'Typ av bärare:0=box, 1=påse, 2=kasse, 3=svepfilm, 4=kartong 29
  Public TypeOfPackaging As Short = 0 'Typ av 3.5Aa6, 0=Bärare 1= Ingen bärare, 2=ingen bärare förseglad 30
  Public NrInOrder As Integer = 0 'Antal i ordern Ant. i ordern 
  Public ArticleNrOnBox As String = "" 'Artikelnummer på förpackningen 3.6A1
  Public NameOnBox As String = "" 'Benämning på förpackningen
  Public BatchNrOnBox As String = "" 'Batchnummer på förpackningen
  Public DescriptionOnBox As String = "" 'Benämning på lappen på förpacknin 25
  Public CustomerInfoOnBox As String = "" 'Kund info (Story), kunddata på lapp på fÖr 2
  Public SymbolOnBox As Short = 0 'Av kunden efterfrÄgat varumÄrke pÄ fÖrpackning 27
  Public PrinterLayoutOnBox As Short = 0 'Layout nummer, Messskrift/utskrift av etikett 26
  Public ArticleNrOnPallet As String = "" 'Artikelnummer på pall 3.6A2
  Public NameOnPallet As String = "" 'Benämning på pall
  Public BatchNrOnPallet As String = "" 'Batchnummer på pall
  Public PalletDataOnPallet As String = "" 'Pall Data, Top(övre marginal for text), Splash (smärgränsmarginal)2x(Radavstand), PositivBild 1=vanlig, 0=omvänd (Pall tjänster) 
  Public CornerProtectionOnPallet As Short = 0 'Kantskydd på pallen 21
  Public WrapOnPallet As Short = 0 'Bandning av pall, 31
  Public StockStrategyOnPallet As String = 0 'S strategi vid lagring av pall 32
  Public Prio As Short = 0 'Prio
  Public PlannedStartTime As Date = Now 'TidpÅlan, starttid
  Public NrInpackageOnbox As String = "" '3.5A1 Antal 33
  Public TiltProgram As Integer = 0

  ''' <summary>
  ''' On success, every string field ends up non-null, because a DBNull or failed read falls back to
  ''' "". That matters because AdjustFieldLength calls Length on them.
  ''' </summary>
  Public Sub New(ByRef row As DataRow)
    MachineLine = -1 '3.5A1
    ' This read is not wrapped in a Try, unlike the others. A missing "insatser" column or an
    ' out-of-range value throws out of the constructor. A DBNull gives 1 cavity.
    NrToolCavities = IIf(IsDBNull(row("insatser")), 1, row("insatser")) '3.5A1
    Try
      ' IIf evaluates both branches, so the column is looked up even when it is DBNull. A missing
      ' column therefore raises an exception and lands in Catch rather than taking the default. A
      ' value too large for the field's type also raises an exception and falls back to 0.
      NrInInternContainer = IIf(IsDBNull(row("part_info24")), 0, row("part_info24")) '3.5Aa0, Antal artiklar i inre behållaren
    Catch e As Exception
      NrInInternContainer = 0
      logg("PackingOrder - unable to get NrInInternContainer from part_info24, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NrProdInBox = IIf(IsDBNull(row("part_info33")), 0, row("part_info33")) '3.5Aa8, Antal artiklar per förpackning
    Catch e As Exception
      NrProdInBox = 0
      logg("PackingOrder - unable to get NrProdInBox from part_info33, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' This reads the same column as NrProdInBox, so after construction both counts always hold
      ' the same value.
      NrProdInBag = IIf(IsDBNull(row("part_info33")), 0, row("part_info33")) '3.6Aa1, Antal artiklar per påse
    Catch e As Exception
      NrProdInBag = 0
      logg("PackingOrder - unable to get NrProdInBag from part_info33, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NrBoxOnPallet = IIf(IsDBNull(row("part_info23")), 0, row("part_info23")) '3.6Aa8, Antal förpackningar per palle (pappåmaskin)
    Catch e As Exception
      NrBoxOnPallet = 0
      logg("PackingOrder - unable to get NrBoxOnPallet from part_info23, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NrBagsArcaPallet = IIf(IsDBNull(row("part_info22")), 0, row("part_info22")) 'Strategi vid lagring av pall 21 0=Block, 1=inner/edge(3.6A8)
    Catch e As Exception
      NrBagsArcaPallet = 0
      logg("PackingOrder - unable to get NrBagsArcaPallet from part_info22, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      PallPatternBag = IIf(IsDBNull(row("part_info25")), 0, row("part_info25")) 'Stapelmönster på påse (3.5A3)
    Catch e As Exception
      PallPatternBag = 0
      logg("PackingOrder - unable to get PallPatternBag from part_info25, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      TypeOfCarrier = IIf(IsDBNull(row("part_info29")), 0, row("part_info29")) 'Typ av bärare:0=box, 1=påse, 2=kasse, 3=svepfilm, 4=kartong
    Catch e As Exception
      TypeOfCarrier = 0
      logg("PackingOrder - unable to get TypeOfCarrier from part_info29, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      TypeOfPackaging = IIf(IsDBNull(row("part_info30")), 0, row("part_info30")) 'Typ av 3.5Aa6, 0=Bärare 1= Ingen bärare, 2=ingen bärare förseglad
    Catch e As Exception
      TypeOfPackaging = 0
      logg("PackingOrder - unable to get TypeOfPackaging from part_info30, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' A DBNull here cannot be converted to Integer, so it ends in Catch and is logged instead of
      ' silently becoming 0.
      NrInOrder = row("planned_op_qty") 'Antal i ordern Ant. i ordern
    Catch e As Exception
      NrInOrder = 0
      logg("PackingOrder - unable to get NrInOrder from planned_op_qty, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' Assigning DBNull to a String raises an exception here, so a null part number is logged and
      ' becomes "".
      ArticleNrOnBox = row("part_no") 'Artikelnummer på förpackningen 3.6A1
    Catch e As Exception
      ArticleNrOnBox = ""
      logg("PackingOrder - unable to get ArticleNrOnBox from part_no, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NameOnBox = row("part_description") 'Benämning på förpackningen
    Catch e As Exception
      NameOnBox = ""
      logg("PackingOrder - unable to get NameOnBox from part_description, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      BatchNrOnBox = row("work_order_no") 'Batchnummer på förpackningen
    Catch e As Exception
      BatchNrOnBox = ""
      logg("PackingOrder - unable to get BatchNrOnBox from work_order_no, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' The null default is the number 0, so a DBNull column gives the text "0" here, not "".
      DescriptionOnBox = IIf(IsDBNull(row("part_info4")), 0, row("part_info4")) 'Benämning på lappen på förpackning (3.5A2)
    Catch e As Exception
      DescriptionOnBox = ""
      logg("PackingOrder - unable to get DescriptionOnBox from constant, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      CustomerInfoOnBox = IIf(IsDBNull(row("part_info2")), "", row("part_info2")) 'Kund info (Story), kunddata på lapp på Förpackningen (3.5A3)
    Catch e As Exception
      CustomerInfoOnBox = ""
      logg("PackingOrder - unable to get CustomerInfoOnBox from constant, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      SymbolOnBox = IIf(IsDBNull(row("part_info27")), 0, row("part_info27")) 'Av kunden efterfrÄgat varumÄrke pÄ fÖrpackning (3.5A4)
    Catch e As Exception
      SymbolOnBox = 0
      logg("PackingOrder - unable to get SymbolOnBox from part_info27, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      PrinterLayoutOnBox = IIf(IsDBNull(row("part_info26")), 0, row("part_info26")) 'Layout nummer, Messskrift/utskrift av etikett (3.5A5)
    Catch e As Exception
      PrinterLayoutOnBox = 0
      logg("PackingOrder - unable to get PrinterLayoutOnBox from part_info26, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    'Pall parameters
    Try
      ArticleNrOnPallet = row("part_no") 'Artikelnummer på pall 3.6A2
    Catch e As Exception
      ArticleNrOnPallet = ""
      logg("PackingOrder - unable to get ArticleNrOnPallet from part_no, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NameOnPallet = row("part_description") 'Benämning på pall
    Catch e As Exception
      NameOnPallet = ""
      logg("PackingOrder - unable to get NameOnPallet from part_description, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      BatchNrOnPallet = row("work_order_no") 'Batchnummer på pall
    Catch e As Exception
      BatchNrOnPallet = ""
      logg("PackingOrder - unable to get BatchNrOnPallet from work_order_no, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      PalletDataOnPallet = "" 'Pall Data, Top(övre marginal for text), Splash (smärgränsmarginal)2x(Radavstand), PositivBild 1=vanlig, 0=omvänd (Pall tjänster) 
    Catch e As Exception
      PalletDataOnPallet = ""
      logg("PackingOrder - unable to get PalletDataOnPallet from constant, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      CornerProtectionOnPallet = IIf(IsDBNull(row("part_info21")), 0, row("part_info21")) 'Kantskydd på pallen (3.6A6)
    Catch e As Exception
      CornerProtectionOnPallet = 0
      logg("PackingOrder - unable to get CornerProtectionOnPallet from part_info21, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      WrapOnPallet = IIf(IsDBNull(row("part_info31")), 0, row("part_info31")) 'Bandning av pall, 31
    Catch e As Exception
      WrapOnPallet = 0
      logg("PackingOrder - unable to get WrapOnPallet from part_info31, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' The default 0 is stored as the text "0", the same as the field initializer.
      StockStrategyOnPallet = IIf(IsDBNull(row("part_info32")), 0, row("part_info32")) 'S strategi vid lagring av pall 32
    Catch e As Exception
      StockStrategyOnPallet = 0
      logg("PackingOrder - unable to get StockStrategyOnPallet from part_info32, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      Prio = row("rank") 'Prio
    Catch e As Exception
      Prio = 0
      logg("PackingOrder - unable to get Prio from rank, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      ' Falls back to the time the exception is caught, which can differ slightly from the
      ' initializer's Now.
      PlannedStartTime = row("planned_start_time") 'TidpÅlan, starttid
    Catch e As Exception
      PlannedStartTime = Now
      logg("PackingOrder - unable to get PlannedStartTime from planned_start_time, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      WeightPerProd = 0
    Catch e As Exception
      WeightPerProd = 0
      logg("PackingOrder - unable to get WeightPerProd from constant, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      NrInpackageOnbox = "" '3.5A1 Antal
    Catch e As Exception
      NrInpackageOnbox = ""
      logg("PackingOrder - unable to get NrInpackageOnbox from constant, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    Try
      TiltProgram = IIf(IsDBNull(row("part_info28")), 0, row("part_info28"))
    Catch e As Exception
      TiltProgram = 0
      logg("PackingOrder - unable to get TiltProgram from part_info28, message: " & e.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
    ' Runs last so the fallback strings from the Catch blocks are also cut to the label widths.
    AdjustFieldLength()
  End Sub


  ''' <summary>
  ''' Parameterless so Empty can build an instance without a row. It skips AdjustFieldLength and
  ''' leaves every field at its initializer value.
  ''' </summary>
  Private Sub New()
  End Sub

  ''' <summary>
  ''' Returns an order with zero counts, empty texts, StockStrategyOnPallet "0" and PlannedStartTime
  ''' set to the moment of creation.
  ''' </summary>
  Public Shared Function Empty() As PackingOrder
    Return New PackingOrder()
  End Function

  ''' <summary>
  ''' Caps the label texts at fixed lengths: 8 for article numbers, 40 for names and 12 for batch
  ''' numbers. The other strings keep their full length.
  ''' </summary>
  Private Sub AdjustFieldLength()
    ArticleNrOnBox = Truncate(ArticleNrOnBox, 8) 'Artikelnummer på förpackningen 3.6A1
    ArticleNrOnPallet = Truncate(ArticleNrOnPallet, 8) 'Artikelnummer på pall 3.6A2
    NameOnBox = Truncate(NameOnBox, 40) 'Benämning på förpackningen
    NameOnPallet = Truncate(NameOnPallet, 40) 'Benämning på pall
    BatchNrOnBox = Truncate(BatchNrOnBox, 12) 'Batchnummer på förpackningen
    BatchNrOnPallet = Truncate(BatchNrOnPallet, 12) 'Batchnummer på pall
  End Sub

  ''' <summary>
  ''' Keeps the first maxLength characters. For example, ("ABCDEFGHIJ", 8) gives "ABCDEFGH", and a
  ''' string of 8 or fewer characters is returned unchanged. s must not be Nothing.
  ''' </summary>
  Private Function Truncate(ByVal s As String, ByVal maxLength As Integer) As String
    If s.Length <= maxLength Then
      Return s
    Else
      Return s.Substring(0, maxLength)
    End If
  End Function

  ''' <summary>
  ''' Serializes all public fields as JSON, so renaming a field changes the key in this output.
  ''' </summary>
  Public Overrides Function toString() As String
    Return JsonConvert.SerializeObject(Me)
  End Function
End Class
