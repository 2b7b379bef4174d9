' Turns the form's optional features on or off from the numbers held in the special_function
' array. First every special_functionN_status flag is reset to an empty string, and the timers and
' controls tied to some features are put back to their off state. A loop then reads positions 1 to
' 100 of the array and sets the matching flag to "active" for each number it finds. Some numbers
' also show controls, start timers, fetch settings or change default_page and strShow_tab right
' away. After the loop, each feature's menus, list modes, timers and panels are set from its final
' flag. The work is split into three Try blocks, each logging its own exception, so a failure in
' one block does not stop the next.
Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every call starts from a cleared state, so the method can run again after special_function
    ''' changes. A number removed from the array loses its flag, and where the code has an off
    ''' branch, its controls go back to off. The loop reads special_function(1) through
    ''' special_function(100), so the array needs at least 101 elements. With fewer, the indexing
    ''' throws, the first Catch logs it, and the rest of the first block is skipped. The second and
    ''' third blocks still run on whatever flags were set by then.
    ''' </summary>
    Private Sub check_special_functions()
        ' This is set before the Try, so default_page holds "tabpOrder" even if the first block
        ' fails. Numbers 99, 114, 213 and 270 overwrite it inside the loop. Because each array
        ' position tests every number, the matching entry at the highest position wins. For
        ' example, if 213 sits at position 1 and 99 at position 2, default_page first becomes
        ' tabpRunning_orders.Name and then "tabpSF99_planned_orders".
        default_page = "tabpOrder" 'This can be changed via different special functions
        Try

            ' The empty string means off and "active" means on; these are the only two values this
            ' method writes to any status field. Numbers with no field, such as 62 or 185 to 187,
            ' are neither reset here nor matched in the loop.
            special_function1_status = "" 'Inladning / fêrdig klar meld. att registreras
            special_function2_status = "" 'Dropdown med orsak katagorier
            special_function3_status = "" 'Overview page
            special_function4_status = ""
            special_function5_status = ""
            special_function6_status = ""
            special_function7_status = "" 'starta ny order med knapp fr mall
            special_function8_status = "" 'adamvaden
            special_function9_status = ""
            special_function10_status = ""
            special_function11_status = "" 'sf11 Antal Klara timer kvar.. visad v order_driftstopp_today o order_rusttid_0_today
            special_function12_status = ""
            special_function13_status = "" 'atgard avvikelser
            special_function14_status = "" 'uppfldning layover
            special_function15_status = ""
            special_function16_status = ""
            special_function17_status = ""
            special_function18_status = "" 'statusradating
            special_function19_status = ""
            special_function20_status = "" 'sf20, ange antal orsaker..., sf39 in orsaker och dip id och hamta ptillhrande orsak uder laternativ 20
            special_function21_status = "" 'fattig1
            special_function22_status = "" 'fattig2
            special_function23_status = "" 'fattig3
            special_function24_status = "" 'sf24, har ingen koppling finns redan funnet
            special_function25_status = "" 'sf25, skanna serienummer vid inleadning av detalj
            special_function26_status = ""
            special_function27_status = ""
            special_function28_status = "" 'sf28, avsluta order genom mall ex detaljer eller lakerier
            special_function29_status = ""
            special_function30_status = ""
            special_function31_status = "" 'sf31 rod popup
            special_function32_status = ""
            special_function33_status = ""
            special_function34_status = "" 'Variant, starta order dialog for not started details but with same order_number (qty increase pcs pr detail or version2 gar fran order not started)
            special_function35_status = "" 'Marknad
            special_function36_status = "" 'ValBearbetningscentrum indata for vad som skall maskinbearbetas.
            special_function37_status = ""
            special_function38_status = "" 'ange antal skrot och nast operation varvid ny order skapas med antal lika med skrot antalet.
            special_function39_status = "" 'sf 39 operatorsreg vid sf20 enligt fiskflodes tillampningen
            special_function40_status = ""
            special_function41_status = "" 'fi plan, 4*7=
            special_function42_status = ""
            special_function43_status = "" 'big X
            special_function44_status = ""
            special_function45_status = "" 'inda-utcheckning
            special_function46_status = ""
            special_function47_status = ""
            special_function48_status = ""
            special_function49_status = ""
            special_function50_status = "" 'Turbo popup
            special_function51_status = ""
            special_function52_status = ""
            special_function53_status = "" 'tillater uppstart av feltyper
            special_function54_status = ""
            special_function55_status = ""
            special_function56_status = ""
            special_function57_status = ""
            special_function58_status = ""
            special_function59_status = ""
            special_function60_status = "" 'Special for order_handler ( the SF that always is on)
            special_function61_status = ""
            special_function63_status = "" 'stand_by_knappen
            special_function64_status = ""
            special_function65_status = "" ' rusthamtning fr operatren
            special_function66_status = "" 'title text formated to go along with special function first function for now is to visually format order page title text (tabpOrder) = orderinfo
            special_function67_status = ""
            special_function68_status = "" 'linear progres bar
            special_function69_status = ""
            special_function70_status = ""
            special_function71_status = "" 'co- project special functions
            special_function72_status = "" 'co- project special functions
            special_function73_status = ""
            special_function74_status = "" 'Vid underhllsjobb ha punch operator ej avregistrera annan operator nr en hgre prio underhllsjobb startas, utan lt orsaken sksas ex.vis asremont pga att underhllsjobb sker
            special_function75_status = ""
            special_function76_status = ""
            special_function77_status = ""
            special_function78_status = ""
            special_function79_status = "" 'Link ( part 1/3 Add to screen a 3d object like a state machine and show where in the flow the order actually is )
            special_function80_status = "" 'Check status done
            special_function81_status = ""
            special_function82_status = ""
            special_function83_status = ""
            special_function84_status = "" 'OK
            special_function85_status = ""
            special_function86_status = ""
            special_function87_status = ""
            special_function88_status = "" 'TCPA check
            special_function89_status = "" 'fri ofrtagligt.
            special_function90_status = "" 'SFC
            special_function91_status = ""
            special_function92_status = ""
            special_function93_status = "" 'Do not allow to start orders that is not created in the last 28 days from planned delivery date
            special_function94_status = ""
            special_function95_status = ""
            special_function96_status = "" 'Smart slide
            special_function97_status = ""
            special_function98_status = "" 'number checking
            special_function99_status = "" 'P-orders planned_orders
            special_function100_status = ""
            special_function101_status = ""
            special_function102_status = ""
            special_function103_status = ""
            special_function104_status = ""
            special_function105_status = ""
            special_function106_status = ""
            special_function107_status = ""
            special_function108_status = ""
            special_function109_status = ""
            special_function110_status = ""
            special_function111_status = ""
            special_function112_status = ""
            special_function113_status = "" '2nd row (extra row below)
            special_function114_status = "" 'takt time
            special_function115_status = ""
            special_function116_status = ""
            special_function117_status = ""
            special_function118_status = ""
            special_function119_status = ""
            special_function120_status = ""
            special_function121_status = "" ' dubbel terminal operation ( ta jobb igen)
            special_function122_status = ""
            special_function123_status = ""
            special_function124_status = ""
            special_function125_status = ""
            special_function126_status = "" ' visa p order indata pltsdialog pa p order pagen
            special_function127_status = "" ' Visa alla operatioern to plats
            special_function128_status = "" ' plats alert
            special_function129_status = "" ' requrements/operator
            special_function130_status = ""
            special_function131_status = ""
            special_function132_status = ""
            special_function133_status = "" ' fler operatorer pa samma order
            special_function134_status = "" ' avanserade avvikelser (en avvikelse dialog que (orderattributes) file=frmAvvikelser ingangar bla)
            special_function135_status = ""
            special_function136_status = "" ' info indata subprocess (visa spnda siffror pengrafisk display, avvikelser mm )
            special_function137_status = "" ' dynamic prodtime
            special_function138_status = "" ' Product fotos menu
            special_function139_status = ""
            special_function140_status = "" ' check_exists_participant
            special_function141_status = "" ' default avvikelse file= frmOK
            special_function142_status = "" ' hjlp maskin drift ans
            special_function143_status = "" ' procent anstalld inIP ans 1
            special_function144_status = ""
            special_function145_status = "" ' Rapporter slt
            special_function146_status = ""
            special_function147_status = "" ' belaggningsfrekv pengrafisk anst
            special_function148_status = ""
            special_function149_status = "" ' observationsrunda as/ans
            special_function150_status = "" ' lager
            special_function151_status = "" ' as avvikeser
            special_function152_status = "" ' visa produkt i eget fonster andra insticningar
            special_function153_status = "" ' Countdays procent andra insticningar
            special_function154_status = "" ' Time & ok touch
            special_function155_status = ""
            special_function156_status = "" ' Skap (fr operator att se en lista p skp och att det r helt klart)
            special_function157_status = ""
            special_function158_status = ""
            ' The SF158 timer is stopped together with its flag. It restarts only in the SF158
            ' branch of the loop, after its interval has been worked out again, so it never keeps
            ' running on an old interval once SF158 is gone.
            tmrSF158.Enabled = False
            special_function159_status = "" ' hmtnig order via relin avreg och annat
            special_function160_status = "" ' saknar sst underhllsarbete som pgr
            special_function161_status = ""
            special_function162_status = ""
            special_function163_status = "" ' touchberoende pop up to prod monitor pga gr ej bra med sf 164
            special_function164_status = ""
            special_function165_status = ""
            special_function166_status = "" ' som 104 men per plats resources and colors
            special_function167_status = ""
            special_function168_status = "" ' leverantursutprovning
            special_function169_status = "" ' access rights touch
            special_function170_status = "" 'Multi duktig klick orsak
            special_function171_status = ""
            special_function172_status = ""
            special_function173_status = ""
            special_function174_status = "" 'Special sf Screen to monitor
            special_function175_status = "" 'Financial select file location (SF277 use the same codes)
            special_function176_status = "" 'createorder... order creation
            special_function177_status = ""
            special_function178_status = ""
            special_function179_status = "" 'TVSM information
            special_function180_status = "" 'Subcontract
            special_function181_status = ""
            special_function182_status = ""
            special_function183_status = "" 'radera sent sparade claims
            special_function184_status = "" 'read xml file for contol color change
            special_function188_status = "" 'Special step... (dep, machine or flow?)
            special_function189_status = ""
            special_function190_status = ""
            special_function191_status = "" ' Ta bilder i touch anv kamera pa touchen
            special_function192_status = ""
            special_function193_status = ""
            special_function194_status = ""
            special_function195_status = "" ' Closing stock
            special_function196_status = ""
            special_function197_status = "" 'problemteam popup
            ' This call pairs with frmSF197.activate_timer() in the loop, so the SF197 form's
            ' timer runs only while 197 is present in the array.
            frmSF197.deactivate_timer()
            special_function198_status = "" 'fldrekilystrukturen testa
            special_function199_status = ""
            special_function202_status = "" 'Lanceringsplan
            special_function203_status = "" 'product schedule page
            special_function204_status = "" 'Individual stop categories
            special_function205_status = "" 'SF info over time, levere i narraste hell
            special_function208_status = "" 'Individual SF
            special_function209_status = "" 'Individual SF (tool spindle connection kit -broached parts )
            special_function210_status = "" 'SF individual loss list in minutes updated online in real time.
            special_function211_status = "" 'SF114 montering
            special_function212_status = "" 'Skrotindikator (Skrotregistrering)
            special_function213_status = "" 'individual name tabpForemont_running_order
            special_function214_status = "" 'Notiser
            special_function215_status = ""
            special_function216_status = "" ' labouration vrd/epa/ss
            special_function217_status = "" '  placerings is in use (just show info don't ask if used)
            special_function218_status = ""
            special_function219_status = "" 'operationsstart efter totalanvandning
            special_function220_status = ""
            special_function223_status = "" '223 frmSF_orders
            special_function228_status = "" 'Remoute assist SF
            special_function229_status = "" 'opps next order SF (for the wildcarding cyclone setup)
            special_function230_status = "" 'check file created by cyclone system
            ' This is stopped here and started again only in the SF230 branch of the loop.
            tmrSF230.Enabled = False
            special_function231_status = "" 'I m finiched..( trying to stop the machine freezing...)
            special_function232_status = ""
            special_function233_status = ""
            special_function234_status = "" 'Theoretical info set in fensavo database
            special_function235_status = "" 'Transport
            special_function236_status = "" 'OEE nettoodling och refence nettoodling
            special_function238_status = "" 'Special attendance functions in Schedule view Indicate that operator or machine is absent
            special_function239_status = "" 'Daily values for active user (average)
            special_function240_status = "" 'Remote assist helpnotifaction
            special_function241_status = ""
            special_function242_status = "" 'Tools register rusk ansval
            special_function244_status = "" '244=366
            special_function245_status = "" 'electrical network
            special_function246_status = "" 'Annotations
            special_function247_status = "" 'Operator Specific operation to start button label
            special_function248_status = "" 'getreference values orderline at start order
            special_function249_status = "" 'getreference values order and eventuall orderline at start order
            special_function250_status = "" 'Visa bara forn prod (klick for alla aktiva order)
            special_function252_status = "" '2 level underhallsearch (other_menu_onetouch_underhall_level_tree)
            special_function255_status = "" 'Elpris i oee
            special_function256_status = "" 'Formanprognos tips
            special_function257_status = "" 'master dialog pa planon klickarna
            special_function258_status = "" 'push pull series
            special_function259_status = "" 'Avbocking med t as
            special_function260_status = "" ' info order timer progress order detail level
            special_function261_status = "" ' infop verktygshantering
            special_function262_status = "" ' alternativa stopptider
            special_function263_status = "" ' scrabs kalkylator
            special_function264_status = ""
            special_function265_status = "" 'Product and production Quality journey (ihopkoppling av subprod o huvudprod i linjebalanserare
            special_function266_status = "" ' differens aterrapportering
            special_function267_status = "" ' metalltistans
            special_function268_status = "" ' ej forbrukade verktyg
            special_function269_status = "" ' problemlosare say/ans
            special_function270_status = "" 'Operator Touch screen Interface app
            special_function271_status = "" ' information plus eget frontend
            special_function272_status = "" ' auto update frmOK in ManAtMachine grid
            special_function273_status = "" 'eRelin
            special_function275_status = ""
            special_function276_status = "" '#173
            special_function277_status = "" '#174
            special_function278_status = "" ' skapa op i PC and show if acknowledged
            special_function279_status = "" ' Coll app
            special_function280_status = "" ' kalkylator i edState
            special_function281_status = ""
            special_function282_status = "" ' Mom
            special_function283_status = "" 'CSV loking
            special_function284_status = "" ' planlagd avbocking
            special_function285_status = "" ' Egen klar orsak
            special_function287_status = "" ' Inlistade drifttimmar per dag
            special_function288_status = ""
            special_function291_status = "" ' Config
            special_function292_status = "" ' Stopp 10 i konfignmodulen
            special_function293_status = ""
            special_function296_status = "" '#x
            special_function297_status = "" ' CPM produktionstid annan
            special_function298_status = "" ' ej efter o==0
            special_function299_status = "" 'Flexiklocka index append
            special_function300_status = ""
            special_function301_status = "" ' manads insickning overview forklaring till ecken
            special_function302_status = "" ' interaktiva phases per order per deparment
            special_function303_status = ""
            special_function304_status = "" ' dubbla tider outsource vpd
            special_function305_status = "" ' Prognos planeringsverktyget pa plan tid per operation
            special_function306_status = "" ' Planprestations (ursprungliga tiden correction)
            special_function307_status = "" ' dagsprestation vid godkant tid istallet for hela
            special_function308_status = "" 'Sammansatt underhalls lista
            special_function309_status = "" ' produktivitetsklassen
            special_function310_status = "" ' Operators fron planon uppfoljnig
            special_function311_status = "" ' att inte behova logga ut ( och kunna bevisa identiiteten med 3 musklick)
            special_function313_status = "" ' Salda Smart ciphers mappings+ operations
            special_function316_status = "" 'ai fitel
            special_function317_status = ""
            special_function318_status = ""
            special_function319_status = ""
            special_function320_status = "" ' ai fitel
            special_function321_status = "" 'Calvavo Ny tid indikator grafisk
            special_function322_status = "" ' etiketter i touchen for varje order
            special_function323_status = ""
            special_function324_status = "" ' Connection status /lan o wifi
            special_function326_status = "" ' Logbok
            special_function329_status = "" ' Day calendar relevent drifttid (bar)
            special_function330_status = "" 'num pad
            special_function334_status = "" 'Allow new gen connection woithout using probe port for new touchscreens
            special_function335_status = "" 'Personal Maat (measurement)
            special_function336_status = "" 'ask_for answer frmRapporter
            special_function337_status = "" 'Only_active_regular_orders
            special_function338_status = "" 'choose row towork with in grid and godkant and ej godktant (new version) in fensavo
            special_function339_status = "" 'Rtttad av*** avvikelse
            special_function340_status = "" 'Weatherstate
            special_function342_status = "" '6+ operator start at order and frmSF13 (order_status=100)
            special_function343_status = ""
            special_function345_status = "" 'OpsLogistic Progress
            special_function348_status = "" 'Store all pressed icons and touch zones, Push notifications
            special_function349_status = "" 'fltavregistrera bade tider o orderinfo locking
            special_function354_status = "" 'Order reg operators, hide motive for intenational language
            special_function355_status = "" 'show titles and that is it!
            special_function363_status = "" ' TV3
            special_function366_status = ""
            special_function367_status = ""
            special_function374_status = "" ' Order specific button code pilot version
            special_function384_status = "" ' group start of orders from excel
            special_function401_status = ""
            special_function402_status = ""
            special_function406_status = ""
            special_function407_status = ""
            special_function412_status = ""
            special_function429_status = "" 'At dispute

            ' The start-by-operation-id button is hidden and pushed behind other controls by
            ' default. Only the SF28 branch brings it to the front, makes it visible and gives it
            ' its text, so it stays hidden whenever 28 is missing.
            btnStart_order_by_op_id.SendToBack()
            btnStart_order_by_op_id.Visible = False

            tmrSF93.Enabled = False ' turn off ( if used in sf=88 below it will get set to true there again...)
            ' Both timers start disabled, so each one ends up running only if its own number (88
            ' or 93) is found in the loop.
            tmrSF88.Enabled = False

            ' Each array position holds a function number, not a flag. The position only decides
            ' the order in which numbers are handled, and numbers above 100 (up to 429) can sit in
            ' any of the 100 positions. Values that match no branch, such as 0 or 62, are passed
            ' over. A duplicate number simply sets "active" again for plain flags, but it repeats
            ' the side effects for numbers 3, 8, 158, 197, 270 and 339.
            Dim intIndex As Integer
            For intIndex = 1 To 100
                ' SF1 only sets its flag here; SF1_menu is shown or hidden after the loop from
                ' this flag.
                If special_function(intIndex) = 1 Then special_function1_status = "active"
                ' SF2 enables its menu and shows its labels and headers directly. There is no
                ' matching off branch in this method, so these controls are not hidden here when 2
                ' is missing.
                If special_function(intIndex) = 2 Then
                    special_function2_status = "active"
                    SF2_menu.Enabled = True
                    lblSF2_time.Visible = True
                    SF2_menu.Visible = True
                    lblSF2_location.Visible = True
                    lblSF2_details.Visible = True
                    lblHead1.Visible = True
                    lblHead2.Visible = True
                End If
                ' SF3 points strShow_tab at "Overview" and calls the department overview click
                ' handler directly, passing Nothing as sender and event arguments. It also starts
                ' the overview refresh timer. Any later write to strShow_tab, by 270 in this loop
                ' or by 96, 99, 114, 270 or 336 after it, replaces "Overview".
                If special_function(intIndex) = 3 Then
                    special_function3_status = "active"
                    strShow_tab = "Overview"
                    btnOverview_dep_Click(Nothing, Nothing)
                    tmrUpdate_overview.Enabled = True
                End If
                If special_function(intIndex) = 4 Then special_function4_status = "active"
                ' Only the number 5 itself runs this block, which raises start_torder to 90 and
                ' shows the parts button with text from tlFensavo.Tl(1189). Numbers 336 and 342,
                ' and the company-id check at the 336 branch, set special_function5_status without
                ' touching these controls.
                If special_function(intIndex) = 5 Then
                    special_function5_status = "active"
                    start_torder.Height = 90
                    btnStart_order_parts.Visible = True
                    start_torder.Text = tlFensavo.Tl(1189)
                End If
                If special_function(intIndex) = 6 Then special_function6_status = "active"
                ' An entry of 255 enters this branch as well as the SF255 branch further down. One
                ' array entry of 255 therefore sets both special_function7_status and
                ' special_function255_status, and shows the start-by-code button.
                If special_function(intIndex) = 7 Or special_function(intIndex) = 255 Then
                    special_function7_status = "active"
                    start_torder.Height = 90
                    btnStart_order_by_code.Visible = True
                End If
                ' SF8 is flagged only when strMachine_ip_address is non-empty. With an empty
                ' address the flag stays "" and special_function8 is not called. The three intAdam
                ' values are assigned before the call so they are already set when
                ' special_function8 runs.
                If special_function(intIndex) = 8 Then
                    If strMachine_ip_address <> "" Then
                        special_function8_status = "active"
                        intAdam_length = 8
                        intAdam_start = 1
                        intAdam_port = 502
                        special_function8()
                    End If
                End If
                ' From here to 429, most numbers only set their own flag. The ones in this loop
                ' that do more are 2, 3, 5, 7/255, 8, 28, 88, 93, 99, 114, 158, 197, 213, 230,
                ' 270, 277, 336, 339 and 342.
                If special_function(intIndex) = 9 Then special_function9_status = "active"
                If special_function(intIndex) = 10 Then special_function10_status = "active"
                If special_function(intIndex) = 11 Then special_function11_status = "active"
                If special_function(intIndex) = 12 Then special_function12_status = "active"
                If special_function(intIndex) = 13 Then special_function13_status = "active"
                If special_function(intIndex) = 14 Then special_function14_status = "active"
                If special_function(intIndex) = 15 Then special_function15_status = "active"
                If special_function(intIndex) = 16 Then special_function16_status = "active"
                If special_function(intIndex) = 17 Then special_function17_status = "active"
                If special_function(intIndex) = 18 Then special_function18_status = "active"
                If special_function(intIndex) = 19 Then special_function19_status = "active"
                If special_function(intIndex) = 20 Then special_function20_status = "active"
                If special_function(intIndex) = 21 Then special_function21_status = "active"
                If special_function(intIndex) = 22 Then special_function22_status = "active"
                If special_function(intIndex) = 23 Then special_function23_status = "active"
                If special_function(intIndex) = 24 Then special_function24_status = "active"
                If special_function(intIndex) = 25 Then special_function25_status = "active"
                If special_function(intIndex) = 26 Then special_function26_status = "active"
                If special_function(intIndex) = 27 Then special_function27_status = "active"
                ' This branch undoes the default set before the loop. It raises start_torder to
                ' 90, brings the operation-id button to the front, shows it and labels it with
                ' tlFensavo.Tl(1488).
                If special_function(intIndex) = 28 Then
                    special_function28_status = "active"
                    start_torder.Height = 90
                    btnStart_order_by_op_id.BringToFront()
                    btnStart_order_by_op_id.Visible = True
                    btnStart_order_by_op_id.Text = tlFensavo.Tl(1488) ' "Operation pa turordning"
                End If
                If special_function(intIndex) = 29 Then special_function29_status = "active"
                If special_function(intIndex) = 30 Then special_function30_status = "active"
                If special_function(intIndex) = 31 Then special_function31_status = "active"
                If special_function(intIndex) = 32 Then special_function32_status = "active"
                If special_function(intIndex) = 33 Then special_function33_status = "active"
                If special_function(intIndex) = 34 Then special_function34_status = "active"
                If special_function(intIndex) = 35 Then special_function35_status = "active"
                If special_function(intIndex) = 36 Then special_function36_status = "active"
                If special_function(intIndex) = 37 Then special_function37_status = "active"
                If special_function(intIndex) = 38 Then special_function38_status = "active"
                If special_function(intIndex) = 39 Then special_function39_status = "active"
                If special_function(intIndex) = 40 Then special_function40_status = "active"
                If special_function(intIndex) = 41 Then special_function41_status = "active"
                If special_function(intIndex) = 42 Then special_function42_status = "active"
                If special_function(intIndex) = 43 Then special_function43_status = "active"
                If special_function(intIndex) = 44 Then special_function44_status = "active"
                If special_function(intIndex) = 45 Then special_function45_status = "active"
                If special_function(intIndex) = 46 Then special_function46_status = "active"
                If special_function(intIndex) = 47 Then special_function47_status = "active"
                If special_function(intIndex) = 48 Then special_function48_status = "active"
                If special_function(intIndex) = 49 Then special_function49_status = "active"
                If special_function(intIndex) = 50 Then special_function50_status = "active"
                If special_function(intIndex) = 51 Then special_function51_status = "active"
                If special_function(intIndex) = 52 Then special_function52_status = "active"
                If special_function(intIndex) = 53 Then special_function53_status = "active"
                If special_function(intIndex) = 54 Then special_function54_status = "active"
                If special_function(intIndex) = 55 Then special_function55_status = "active"
                If special_function(intIndex) = 56 Then special_function56_status = "active"
                If special_function(intIndex) = 57 Then special_function57_status = "active"
                If special_function(intIndex) = 58 Then special_function58_status = "active"
                If special_function(intIndex) = 59 Then special_function59_status = "active"
                If special_function(intIndex) = 60 Then special_function60_status = "active"
                If special_function(intIndex) = 61 Then special_function61_status = "active"
                'no SF 62
                If special_function(intIndex) = 63 Then special_function63_status = "active"
                If special_function(intIndex) = 64 Then special_function64_status = "active"
                If special_function(intIndex) = 65 Then special_function65_status = "active"
                If special_function(intIndex) = 66 Then special_function66_status = "active"
                If special_function(intIndex) = 67 Then special_function67_status = "active"
                If special_function(intIndex) = 68 Then special_function68_status = "active"
                If special_function(intIndex) = 69 Then special_function69_status = "active"
                If special_function(intIndex) = 70 Then special_function70_status = "active"
                If special_function(intIndex) = 71 Then special_function71_status = "active"
                If special_function(intIndex) = 72 Then special_function72_status = "active"
                If special_function(intIndex) = 73 Then special_function73_status = "active"
                If special_function(intIndex) = 74 Then special_function74_status = "active"
                If special_function(intIndex) = 75 Then special_function75_status = "active"
                If special_function(intIndex) = 76 Then special_function76_status = "active"
                If special_function(intIndex) = 77 Then special_function77_status = "active"
                If special_function(intIndex) = 78 Then special_function78_status = "active"
                If special_function(intIndex) = 79 Then special_function79_status = "active"
                If special_function(intIndex) = 80 Then special_function80_status = "active"
                If special_function(intIndex) = 81 Then special_function81_status = "active"
                If special_function(intIndex) = 82 Then special_function82_status = "active"
                If special_function(intIndex) = 83 Then special_function83_status = "active"
                If special_function(intIndex) = 84 Then special_function84_status = "active"
                If special_function(intIndex) = 85 Then special_function85_status = "active"
                If special_function(intIndex) = 86 Then special_function86_status = "active"
                If special_function(intIndex) = 87 Then special_function87_status = "active"
                ' This turns back on the timer that was disabled before the loop, so tmrSF88 runs
                ' only while 88 is in the array.
                If special_function(intIndex) = 88 Then
                    special_function88_status = "active"
                    tmrSF88.Enabled = True
                End If
                If special_function(intIndex) = 89 Then special_function89_status = "active"
                If special_function(intIndex) = 90 Then special_function90_status = "active"
                If special_function(intIndex) = 91 Then special_function91_status = "active"
                If special_function(intIndex) = 92 Then special_function92_status = "active"
                ' This turns back on the tmrSF93 timer that was disabled before the loop.
                If special_function(intIndex) = 93 Then
                    special_function93_status = "active"
                    tmrSF93.Enabled = True
                End If
                If special_function(intIndex) = 94 Then special_function94_status = "active"
                If special_function(intIndex) = 95 Then special_function95_status = "active"
                If special_function(intIndex) = 96 Then special_function96_status = "active"
                If special_function(intIndex) = 97 Then special_function97_status = "active"
                If special_function(intIndex) = 98 Then special_function98_status = "active"
                ' Setting default_page here can be overwritten by 114, 213 or 270 found at a later
                ' array position. The post-loop part then also points strShow_tab at the SF99
                ' page, calls show_tab and starts tmrSF99.
                If special_function(intIndex) = 99 Then
                    default_page = "tabpSF99_planned_orders"
                    special_function99_status = "active"
                End If
                If special_function(intIndex) = 100 Then special_function100_status = "active"
                If special_function(intIndex) = 101 Then special_function101_status = "active"
                If special_function(intIndex) = 102 Then special_function102_status = "active"
                If special_function(intIndex) = 103 Then special_function103_status = "active"
                If special_function(intIndex) = 104 Then special_function104_status = "active"
                If special_function(intIndex) = 105 Then special_function105_status = "active"
                If special_function(intIndex) = 106 Then special_function106_status = "active"
                If special_function(intIndex) = 107 Then special_function107_status = "active"
                If special_function(intIndex) = 108 Then special_function108_status = "active"
                If special_function(intIndex) = 109 Then special_function109_status = "active"
                If special_function(intIndex) = 110 Then special_function110_status = "active"
                If special_function(intIndex) = 111 Then special_function111_status = "active"
                If special_function(intIndex) = 112 Then special_function112_status = "active"
                If special_function(intIndex) = 113 Then special_function113_status = "active"
                ' SF114 changes default_page here. The second Try block later sets strShow_tab to
                ' "tabpSF114", unless 270 or 336 is active.
                If special_function(intIndex) = 114 Then
                    default_page = "tabpSF114"
                    special_function114_status = "active"
                End If
                If special_function(intIndex) = 115 Then special_function115_status = "active"
                If special_function(intIndex) = 116 Then special_function116_status = "active"
                If special_function(intIndex) = 117 Then special_function117_status = "active"
                If special_function(intIndex) = 118 Then special_function118_status = "active"
                If special_function(intIndex) = 119 Then special_function119_status = "active"
                If special_function(intIndex) = 120 Then special_function120_status = "active"
                If special_function(intIndex) = 121 Then special_function121_status = "active"
                If special_function(intIndex) = 122 Then special_function122_status = "active"
                If special_function(intIndex) = 123 Then special_function123_status = "active"
                If special_function(intIndex) = 124 Then special_function124_status = "active"
                If special_function(intIndex) = 125 Then special_function125_status = "active"
                If special_function(intIndex) = 126 Then special_function126_status = "active"
                If special_function(intIndex) = 127 Then special_function127_status = "active"
                If special_function(intIndex) = 128 Then special_function128_status = "active"
                If special_function(intIndex) = 129 Then special_function129_status = "active"
                If special_function(intIndex) = 130 Then special_function130_status = "active"
                If special_function(intIndex) = 131 Then special_function131_status = "active"
                If special_function(intIndex) = 132 Then special_function132_status = "active"
                If special_function(intIndex) = 133 Then special_function133_status = "active"
                If special_function(intIndex) = 134 Then special_function134_status = "active"
                If special_function(intIndex) = 135 Then special_function135_status = "active"
                If special_function(intIndex) = 136 Then special_function136_status = "active"
                If special_function(intIndex) = 137 Then special_function137_status = "active"
                If special_function(intIndex) = 138 Then special_function138_status = "active"
                If special_function(intIndex) = 139 Then special_function139_status = "active"
                If special_function(intIndex) = 140 Then special_function140_status = "active"
                If special_function(intIndex) = 141 Then special_function141_status = "active"
                If special_function(intIndex) = 142 Then special_function142_status = "active"
                If special_function(intIndex) = 143 Then special_function143_status = "active"
                If special_function(intIndex) = 144 Then special_function144_status = "active"
                If special_function(intIndex) = 145 Then special_function145_status = "active"
                If special_function(intIndex) = 146 Then special_function146_status = "active"
                If special_function(intIndex) = 147 Then special_function147_status = "active"
                If special_function(intIndex) = 148 Then special_function148_status = "active"
                If special_function(intIndex) = 149 Then special_function149_status = "active"
                If special_function(intIndex) = 150 Then special_function150_status = "active"
                If special_function(intIndex) = 151 Then special_function151_status = "active"
                If special_function(intIndex) = 152 Then special_function152_status = "active"
                If special_function(intIndex) = 153 Then special_function153_status = "active"
                If special_function(intIndex) = 154 Then special_function154_status = "active"
                If special_function(intIndex) = 155 Then special_function155_status = "active"
                If special_function(intIndex) = 156 Then special_function156_status = "active"
                If special_function(intIndex) = 157 Then special_function157_status = "active"
                ' The refresh interval comes from the "sf158"/"minutes" setting fetched through
                ' objws. Values that are not numeric, including Nothing, become "20", and numeric
                ' values below 20 are raised to "20". For example, "30" gives 60000 * 30 =
                ' 1,800,000 ms, while "5" or "abc" gives 1,200,000 ms. CInt rounds decimals, so
                ' "30.5" becomes 30.
                If special_function(intIndex) = 158 Then
                    special_function158_status = "active"
                    'set the update interval
                    Dim result = objws.fensavo_get_multitable_value(StrCompany_id, StrCompany_key, "sf158", "minutes") 'eg 20
                    If IsNumeric(result) Then
                        If CInt(result) < 20 Then result = "20" ' cant be less then 20( every 20 mins the server is updating)
                    Else
                        result = "20"
                    End If
                    ' The product is computed as Integer, so any setting above 35791 minutes
                    ' overflows 2,147,483,647. The OverflowException goes to the first Catch, and
                    ' the rest of the loop and the post-loop setup in that block are skipped.
                    tmrSF158.Interval = 60000 * CInt(result)
                    ' The log line records the setting as read after the minimum and non-numeric
                    ' checks. The timer is then enabled with the interval just assigned.
                    logg("SF158 was active, and set to update every " & result & " minutes.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    tmrSF158.Enabled = True
                End If
                If special_function(intIndex) = 159 Then special_function159_status = "active"
                If special_function(intIndex) = 160 Then special_function160_status = "active"
                If special_function(intIndex) = 161 Then special_function161_status = "active"
                If special_function(intIndex) = 162 Then special_function162_status = "active"
                If special_function(intIndex) = 163 Then special_function163_status = "active"
                If special_function(intIndex) = 164 Then special_function164_status = "active"
                If special_function(intIndex) = 165 Then special_function165_status = "active"
                If special_function(intIndex) = 166 Then special_function166_status = "active"
                If special_function(intIndex) = 167 Then special_function167_status = "active"
                If special_function(intIndex) = 168 Then special_function168_status = "active"
                If special_function(intIndex) = 169 Then special_function169_status = "active"
                If special_function(intIndex) = 170 Then special_function170_status = "active"
                If special_function(intIndex) = 171 Then special_function171_status = "active"
                If special_function(intIndex) = 172 Then special_function172_status = "active"
                If special_function(intIndex) = 173 Then special_function173_status = "active"
                If special_function(intIndex) = 174 Then special_function174_status = "active"
                If special_function(intIndex) = 175 Then special_function175_status = "active"
                If special_function(intIndex) = 176 Then special_function176_status = "active"
                If special_function(intIndex) = 177 Then special_function177_status = "active"
                If special_function(intIndex) = 178 Then special_function178_status = "active"
                If special_function(intIndex) = 179 Then special_function179_status = "active"
                If special_function(intIndex) = 180 Then special_function180_status = "active"
                If special_function(intIndex) = 181 Then special_function181_status = "active"
                If special_function(intIndex) = 182 Then special_function182_status = "active"
                If special_function(intIndex) = 183 Then special_function183_status = "active"
                If special_function(intIndex) = 184 Then special_function184_status = "active"
                If special_function(intIndex) = 188 Then special_function188_status = "active"
                If special_function(intIndex) = 189 Then special_function189_status = "active"
                If special_function(intIndex) = 190 Then special_function190_status = "active"
                If special_function(intIndex) = 191 Then special_function191_status = "active"
                If special_function(intIndex) = 192 Then special_function192_status = "active"
                If special_function(intIndex) = 193 Then special_function193_status = "active"
                If special_function(intIndex) = 194 Then special_function194_status = "active"
                If special_function(intIndex) = 195 Then special_function195_status = "active"
                If special_function(intIndex) = 196 Then special_function196_status = "active"
                ' This starts the SF197 form's timer, which was stopped by deactivate_timer before
                ' the loop.
                If special_function(intIndex) = 197 Then
                    special_function197_status = "active"
                    frmSF197.activate_timer()
                End If
                If special_function(intIndex) = 198 Then special_function198_status = "active"
                If special_function(intIndex) = 199 Then special_function199_status = "active"
                If special_function(intIndex) = 202 Then special_function202_status = "active"
                If special_function(intIndex) = 203 Then special_function203_status = "active"
                If special_function(intIndex) = 204 Then special_function204_status = "active"
                If special_function(intIndex) = 205 Then special_function205_status = "active"
                If special_function(intIndex) = 208 Then special_function208_status = "active"
                If special_function(intIndex) = 209 Then special_function209_status = "active"
                If special_function(intIndex) = 210 Then special_function210_status = "active"
                If special_function(intIndex) = 211 Then special_function211_status = "active" ' SF114 montering
                If special_function(intIndex) = 212 Then special_function212_status = "active" ' Skrotindikator
                ' Unlike 99 and 114, this takes the page name from the tabpRunning_orders
                ' control's Name property rather than a literal string, so renaming that tab page
                ' changes default_page along with it.
                If special_function(intIndex) = 213 Then
                    default_page = tabpRunning_orders.Name
                    special_function213_status = "active"
                End If
                If special_function(intIndex) = 214 Then special_function214_status = "active" ' notiser
                If special_function(intIndex) = 215 Then special_function215_status = "active"
                If special_function(intIndex) = 216 Then special_function216_status = "active"
                If special_function(intIndex) = 217 Then special_function217_status = "active" 'placerings 
                If special_function(intIndex) = 218 Then special_function218_status = "active"
                If special_function(intIndex) = 219 Then special_function219_status = "active" ' operationsstart efter totalanvandning
                If special_function(intIndex) = 220 Then special_function220_status = "active"
                If special_function(intIndex) = 223 Then special_function223_status = "active"
                If special_function(intIndex) = 228 Then special_function228_status = "active"
                If special_function(intIndex) = 229 Then special_function229_status = "active"
                ' This starts tmrSF230 again after the reset before the loop.
                If special_function(intIndex) = 230 Then
                    special_function230_status = "active"
                    tmrSF230.Enabled = True
                End If
                If special_function(intIndex) = 231 Then special_function231_status = "active"
                If special_function(intIndex) = 232 Then special_function232_status = "active"
                If special_function(intIndex) = 233 Then special_function233_status = "active"
                If special_function(intIndex) = 234 Then special_function234_status = "active"
                If special_function(intIndex) = 235 Then special_function235_status = "active"
                If special_function(intIndex) = 236 Then special_function236_status = "active"
                If special_function(intIndex) = 238 Then special_function238_status = "active"
                If special_function(intIndex) = 239 Then special_function239_status = "active"
                If special_function(intIndex) = 240 Then special_function240_status = "active"
                If special_function(intIndex) = 241 Then special_function241_status = "active"
                If special_function(intIndex) = 242 Then special_function242_status = "active"
                If special_function(intIndex) = 244 Then special_function244_status = "active"
                If special_function(intIndex) = 245 Then special_function245_status = "active"
                If special_function(intIndex) = 246 Then special_function246_status = "active"
                If special_function(intIndex) = 247 Then special_function247_status = "active"
                If special_function(intIndex) = 248 Then special_function248_status = "active"
                If special_function(intIndex) = 249 Then special_function249_status = "active"
                If special_function(intIndex) = 250 Then special_function250_status = "active"
                If special_function(intIndex) = 252 Then special_function252_status = "active"
                If special_function(intIndex) = 255 Then special_function255_status = "active"
                If special_function(intIndex) = 256 Then special_function256_status = "active"
                If special_function(intIndex) = 257 Then special_function257_status = "active"
                If special_function(intIndex) = 258 Then special_function258_status = "active"
                If special_function(intIndex) = 259 Then special_function259_status = "active"
                If special_function(intIndex) = 260 Then special_function260_status = "active"
                If special_function(intIndex) = 261 Then special_function261_status = "active"
                If special_function(intIndex) = 262 Then special_function262_status = "active"
                If special_function(intIndex) = 263 Then special_function263_status = "active"
                If special_function(intIndex) = 264 Then special_function264_status = "active"
                If special_function(intIndex) = 265 Then special_function265_status = "active"
                If special_function(intIndex) = 266 Then special_function266_status = "active"
                If special_function(intIndex) = 267 Then special_function267_status = "active"
                If special_function(intIndex) = 268 Then special_function268_status = "active"
                If special_function(intIndex) = 269 Then special_function269_status = "active"
                ' SF270 sets both strShow_tab and default_page, then calls show_tab(False) at
                ' once, while the loop is still running. The second Try block later overwrites
                ' strShow_tab with "tabpAlternative_startpage", but the show_tab call made here
                ' has already happened.
                If special_function(intIndex) = 270 Then
                    special_function270_status = "active"
                    strShow_tab = "SF270"
                    default_page = "tabpAlternative_start_page"
                    show_tab(False)
                End If
                If special_function(intIndex) = 271 Then special_function271_status = "active"
                If special_function(intIndex) = 272 Then special_function272_status = "active"
                If special_function(intIndex) = 273 Then special_function273_status = "active"
                If special_function(intIndex) = 276 Then special_function276_status = "active"
                ' A single entry of 277 turns on both its own flag and special_function175_status,
                ' even if 175 is not in the array.
                If special_function(intIndex) = 277 Then
                    special_function277_status = "active"
                    special_function175_status = "active"
                End If
                If special_function(intIndex) = 278 Then special_function278_status = "active"
                If special_function(intIndex) = 279 Then special_function279_status = "active"
                If special_function(intIndex) = 280 Then special_function280_status = "active"
                If special_function(intIndex) = 281 Then special_function281_status = "active"
                If special_function(intIndex) = 282 Then special_function282_status = "active"
                If special_function(intIndex) = 283 Then special_function283_status = "active"
                If special_function(intIndex) = 285 Then special_function285_status = "active"
                If special_function(intIndex) = 287 Then special_function287_status = "active"
                If special_function(intIndex) = 288 Then special_function288_status = "active"
                If special_function(intIndex) = 291 Then special_function291_status = "active"
                If special_function(intIndex) = 292 Then special_function292_status = "active"
                If special_function(intIndex) = 293 Then special_function293_status = "active"
                If special_function(intIndex) = 296 Then special_function296_status = "active"
                If special_function(intIndex) = 297 Then special_function297_status = "active"
                If special_function(intIndex) = 298 Then special_function298_status = "active"
                If special_function(intIndex) = 299 Then special_function299_status = "active"
                If special_function(intIndex) = 300 Then special_function300_status = "active"
                If special_function(intIndex) = 301 Then special_function301_status = "active"
                If special_function(intIndex) = 302 Then special_function302_status = "active"
                If special_function(intIndex) = 303 Then special_function303_status = "active"
                If special_function(intIndex) = 304 Then special_function304_status = "active"
                If special_function(intIndex) = 305 Then special_function305_status = "active"
                If special_function(intIndex) = 306 Then special_function306_status = "active"
                If special_function(intIndex) = 307 Then special_function307_status = "active"
                If special_function(intIndex) = 308 Then special_function308_status = "active" ' 3 motive list ( alternative )
                If special_function(intIndex) = 309 Then special_function309_status = "active"
                If special_function(intIndex) = 310 Then special_function310_status = "active"
                If special_function(intIndex) = 313 Then special_function313_status = "active"
                If special_function(intIndex) = 316 Then special_function316_status = "active"
                If special_function(intIndex) = 320 Then special_function320_status = "active"
                If special_function(intIndex) = 321 Then special_function321_status = "active"
                If special_function(intIndex) = 322 Then special_function322_status = "active"
                If special_function(intIndex) = 323 Then special_function323_status = "active"
                If special_function(intIndex) = 324 Then special_function324_status = "active"
                If special_function(intIndex) = 326 Then special_function326_status = "active"
                If special_function(intIndex) = 329 Then special_function329_status = "active"
                If special_function(intIndex) = 330 Then special_function330_status = "active"
                If special_function(intIndex) = 334 Then special_function334_status = "active"
                If special_function(intIndex) = 335 Then special_function335_status = "active"
                ' The company-id test does not depend on intIndex. When StrCompany_id is "5109",
                ' this branch runs on all 100 iterations and sets both flags even if 336 is absent
                ' from the array. The later SF336 toolbar button and alternative start page follow
                ' from that flag.
                If special_function(intIndex) = 336 Or StrCompany_id = "5109" Then
                    special_function336_status = "active"
                    special_function5_status = "active"
                End If
                If special_function(intIndex) = 338 Then special_function338_status = "active"
                ' Both column names are read through get_multitable_value each time 339 is matched
                ' and are kept in form fields. A duplicate 339 in the array reads them again.
                If special_function(intIndex) = 339 Then
                    special_function339_status = "active"
                    strSF339_column_OW = get_multitable_value("SF339", "OW_column_name")
                    strSF339_column_OPWO = get_multitable_value("SF339", "OPWO_column_name")
                End If
                If special_function(intIndex) = 340 Then special_function340_status = "active"
                ' SF342 also flags SF5, but without SF5's button and height changes, which run
                ' only for the number 5 itself.
                If special_function(intIndex) = 342 Then
                    special_function342_status = "active"
                    special_function5_status = "active"
                End If
                If special_function(intIndex) = 343 Then special_function343_status = "active"
                If special_function(intIndex) = 345 Then special_function345_status = "active"
                If special_function(intIndex) = 348 Then special_function348_status = "active"
                If special_function(intIndex) = 349 Then special_function349_status = "active"
                If special_function(intIndex) = 354 Then special_function354_status = "active"
                If special_function(intIndex) = 355 Then special_function355_status = "active"
                If special_function(intIndex) = 363 Then special_function363_status = "active"
                If special_function(intIndex) = 366 Then special_function366_status = "active"
                If special_function(intIndex) = 367 Then special_function367_status = "active"
                If special_function(intIndex) = 374 Then special_function374_status = "active"
                If special_function(intIndex) = 384 Then special_function384_status = "active"
                If special_function(intIndex) = 401 Then special_function401_status = "active"
                If special_function(intIndex) = 402 Then special_function402_status = "active"
                If special_function(intIndex) = 406 Then special_function406_status = "active"
                If special_function(intIndex) = 407 Then special_function407_status = "active"
                If special_function(intIndex) = 412 Then special_function412_status = "active"
                If special_function(intIndex) = 429 Then special_function429_status = "active"

            Next
            ' When SF336 is off, its toolbar button and separator are hidden and objSF336 is
            ' disposed. The reference is then set to Nothing, so a later call finds Nothing and
            ' does not dispose the same object twice.
            If special_function336_status = "" Then
                tsbtnSF336.Visible = False
                tsbtnSF336_sep.Visible = False
                If IsNothing(objSF336) = False Then
                    objSF336.Dispose()
                    objSF336 = Nothing
                End If
            End If
            'SF 281
            If special_function281_status = "active" Then
                ' With SF281 the signed-in operator list allows several rows to be selected by
                ' clicking. Otherwise it is set back to single selection, so turning SF281 off on
                ' a later call also restores the normal mode.
                lstManAtMachine_signed_in.SelectionMode = SelectionMode.MultiSimple
            Else
                lstManAtMachine_signed_in.SelectionMode = SelectionMode.One
            End If
            ' init_SF138 is called on every run, with True or False taken from the flag. Its setup
            ' therefore runs whether SF138 is on or off.
            If special_function138_status = "active" Then
                init_SF138(True)
            Else
                init_SF138(False)
            End If
            'SF137 visa aktuell prod tid i ratbenen
            If special_function137_status = "active" Then
                ' setup_SF137 takes the text "active" or "disabled", not a Boolean, and like
                ' init_SF138 it is called in both cases.
                setup_SF137("active")
            Else
                setup_SF137("disabled")
            End If
            If special_function129_status = "active" Then ' Titta efter varen i stand by
                ' While SF129 is active its timer runs. When it is off the timer stops, and the
                ' gpbSF129 group box is hidden and pushed behind other controls.
                tmrSF129.Enabled = True
            Else
                tmrSF129.Enabled = False
                gpbSF129.Visible = False
                gpbSF129.SendToBack()
            End If
            'SF96
            If special_function96_status = "active" Then
                ' This is the first post-loop write to strShow_tab. It replaces "Overview" or
                ' "SF270" from the loop, and show_tab(False) is called straight away with the SF96
                ' value.
                strShow_tab = "SF96"
                show_tab(False)
            End If
            'SF99
            If special_function99_status = "active" Then
                ' This runs after the SF96 block, so when both are active strShow_tab ends on the
                ' SF99 page here and show_tab is called twice, first for SF96 and then for SF99.
                strShow_tab = "tabpSF99_planned_orders"
                show_tab(False)
            End If
            ' Unlike SF2, SF1's menu is switched both ways from the flag, so it is disabled and
            ' hidden whenever 1 is missing.
            If special_function1_status = "active" Then
                SF1_menu.Enabled = True
                SF1_menu.Visible = True
            Else
                SF1_menu.Enabled = False
                SF1_menu.Visible = False
            End If
            'SF4 visas i other menu
            If special_function4_status = "active" Then
                ' The reset-cycle entry in the other menu is enabled and visible only with SF4,
                ' and is disabled and hidden otherwise.
                other_menu_reset_cycle.Enabled = True
                other_menu_reset_cycle.Visible = True
            Else
                other_menu_reset_cycle.Enabled = False
                other_menu_reset_cycle.Visible = False
            End If
            'Sf-11 visas i other menu
            If special_function11_status = "active" Then
                ' The group box text is replaced with tlFensavo.Tl(1343) only when SF11 is active.
                ' The else branch only disables and hides the menu entry and does not write to
                ' gpbOrder_number_today.
                gpbOrder_number_today.Text = tlFensavo.Tl(1343) '"Moment inget utfort antal"
                other_menu_own_qty_is_0.Enabled = True
                other_menu_own_qty_is_0.Visible = True
            Else
                other_menu_own_qty_is_0.Enabled = False
                other_menu_own_qty_is_0.Visible = False
            End If
            If special_function12_status = "active" Then
                ' The product-question entry in the other menu follows the SF12 flag both ways.
                other_menu_Product_question.Enabled = True
                other_menu_Product_question.Visible = True
            Else
                other_menu_Product_question.Enabled = False
                other_menu_Product_question.Visible = False
            End If
            If special_function18_status = "active" Then
                ' The man-at-machine menu entry and its separator are shown together only with
                ' SF18, so the menu does not keep a stray separator when the entry is hidden.
                man_at_machine.Enabled = True
                man_at_machine.Visible = True
                man_at_machine_menu_sep.Visible = True
            Else
                man_at_machine.Enabled = False
                man_at_machine_menu_sep.Visible = False
                man_at_machine.Visible = False
            End If
            If special_function20_status = "active" Then
                ' The error-frequency entry and its separator follow the SF20 flag as a pair, in
                ' the same way as SF18.
                error_frequency.Enabled = True
                error_frequency.Visible = True
                error_frequency_sep.Visible = True
            Else
                error_frequency.Enabled = False
                error_frequency.Visible = False
                error_frequency_sep.Visible = False
            End If
            If special_function50_status = "active" Then
                ' The SF50 label is shown empty when SF50 is active, and hidden otherwise.
                lblSF50.Visible = True
                lblSF50.Text = ""
            Else
                lblSF50.Visible = False
            End If
            'SF69
            If special_function69_status = "active" Then
                ' With SF69 only lblOrder_coming_rapp gets the tlFensavo.Tl(1800) text. Without
                ' it, both lblOrder_coming_rapp and lblOrder_running_prod get tlFensavo.Tl(1279).
                lblOrder_coming_rapp.Text = tlFensavo.Tl(1800) ' "Kommande order"
            Else
                lblOrder_coming_rapp.Text = tlFensavo.Tl(1279)
                lblOrder_running_prod.Text = tlFensavo.Tl(1279)
            End If
            'SF96 smart slide show
            If special_function96_status = "active" Then
                ' The smart slide timer follows the SF96 flag both ways, separate from the tab
                ' switch made for SF96 above.
                tmrSmart_slide.Enabled = True
            Else
                tmrSmart_slide.Enabled = False
            End If
            If special_function99_status = "active" Then
                ' tmrSF99 runs only while SF99 is active, matching the SF99 page chosen above.
                tmrSF99.Enabled = True
            Else
                tmrSF99.Enabled = False
            End If

        Catch ex As Exception
            ' An exception anywhere in the first block, including the reset list, the loop, the
            ' SF158 interval or the post-loop setup, is logged here with its message, and the rest
            ' of that block is skipped. Flags set before the failure keep their values, and the
            ' next two blocks still run.
            logg("Exception in frmeTouch, check_special_functions (assigning SF), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try
            ' This block settles the final strShow_tab, in order: 114, then 270 or 336. For
            ' example, with 3, 99 and 114 active, strShow_tab goes "Overview", then
            ' "tabpSF99_planned_orders", and ends as "tabpSF114". No show_tab call follows this
            ' block.
            If special_function114_status = "active" Then
                strShow_tab = "tabpSF114"
            End If
            ' SF270 and SF336 take precedence over SF114 because they are checked last. Either one
            ' leaves strShow_tab at "tabpAlternative_startpage".
            If special_function270_status = "active" Or special_function336_status = "active" Then
                strShow_tab = "tabpAlternative_startpage"
            End If
            If special_function336_status = "active" Then
                ' The SF336 toolbar button and separator are set here from the flag again. This
                ' runs even if the first block failed before its own SF336 hiding step.
                tsbtnSF336.Visible = True
                tsbtnSF336_sep.Visible = True
            Else
                tsbtnSF336.Visible = False
                tsbtnSF336_sep.Visible = False
            End If
        Catch ex As Exception
            ' Only errors from the page choice and the SF336 toolbar step are logged here. The
            ' CALVAVO block below runs anyway.
            logg("Errors occurred in check_special_functions (assigning SF section 2), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' This block depends only on special_function321_status, so switching SF321 off on a later
        ' call brings the legacy group boxes back.
        Try
            ' The legacy group boxes and the CALVAVO control are exclusive: one set is visible and
            ' the other hidden.
            If special_function321_status = "active" Then
                ' Hide legacy progressbar used if calvavo is on.
                gpbOrder_used_time.Visible = False
                ' These three boxes are hidden together with gpbOrder_used_time above, so none of
                ' the four old progress panels shows under objUcCALVAVO.
                gpbOrder_prod_no_procent.Visible = False
                gpbOrder_plan_ctime.Visible = False
                gpbOrder_real_ctime.Visible = False
                ' This must run before objUcCALVAVO is made visible and brought to the front.
                initialize_objUcsf321()
                ' objUcCALVAVO is shown and brought to the front only after
                ' initialize_objUcsf321() has returned. If that call throws, the Catch below logs
                ' it and the control stays as it was.
                objUcCALVAVO.Visible = True
                objUcCALVAVO.BringToFront()

            Else
                ' All four legacy group boxes are made visible again and objUcCALVAVO is hidden,
                ' so a form that had SF321 earlier returns to the legacy display.
                gpbOrder_used_time.Visible = True
                gpbOrder_prod_no_procent.Visible = True
                gpbOrder_plan_ctime.Visible = True
                gpbOrder_real_ctime.Visible = True
                objUcCALVAVO.Visible = False
            End If

        Catch ex As Exception
            ' The log message includes the SF321 flag value in brackets, so the log shows whether
            ' the failure happened on the CALVAVO path or the legacy path.
            logg("Errors occurred in check_special_functions (CALVAVO-specific section, special_function321_status was [" & special_function321_status.ToString & "]), message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
