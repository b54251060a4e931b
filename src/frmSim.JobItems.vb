Partial Public Class frmSim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills the equipment lists to match the selected job and gender, or rebuilds only the
    ''' skills when just the hero option changed. The hidden fields hidJob, hidGender and hidHero
    ''' hold the selections from the previous run and let repeated calls skip work. A full rebuild
    ''' discards every current equipment choice, and all seven lists end on their blank entry.
    ''' </summary>
    Private Sub buildJobStuff()
        ' A full rebuild happens only when the job or the gender differs from the value stored on
        ' the last run. Every item list below depends on both, so a change to either one throws
        ' away all seven lists. A change to the hero option alone leaves them untouched. All three
        ' lists must have a selected item before this runs, because SelectedItem is read on each
        ' without a check and a missing selection fails here with a NullReferenceException.
        If hidJob.Value = lstJob.SelectedItem.Value AndAlso hidGender.Value = lstGender.SelectedItem.Value Then
            ' Nothing changed, so the method returns at once. Calling it repeatedly with the same
            ' selections is harmless and keeps every current equipment choice.
            If hidHero.Value = lstHero.SelectedItem.Value Then Exit Sub
            ' Only the hero option changed. The stored value is updated first so that the next
            ' call sees it as unchanged, and then only the skills are rebuilt. The equipment
            ' lists, their selections, the hidden hand values and the item options all stay as
            ' they were, since nothing below reads the hero option.
            hidHero.Value = lstHero.SelectedItem.Value
            ' On this path buildSkills runs without the option resets and without
            ' buildOffHandItems, so the skills are rebuilt against equipment that is still
            ' selected. For example, switching a Knight from Normal to Master keeps the chosen big
            ' sword, its options and the three hidden hand values exactly as they were before the
            ' call.
            buildSkills()
            ' Leaving here keeps the hero-only path away from the clears below. Reaching them
            ' would empty all seven lists and discard every current equipment choice just because
            ' the hero option changed.
            Exit Sub
        End If

        ' The three stored values are written before any list is rebuilt. They must equal the
        ' current selections when this method ends, because the comparison at the top relies on
        ' them to decide whether the next call can return early.
        hidJob.Value = lstJob.SelectedItem.Value
        ' The gender branch further down reads hidGender, not lstGender, while the Select Case
        ' reads lstJob directly. Both sources hold the same values at this point only because the
        ' stored fields were just copied from the lists. A change that reordered these writes
        ' after the branch would break that agreement.
        hidGender.Value = lstGender.SelectedItem.Value
        ' The hero is stored on a full rebuild as well, so later hero-only changes are compared
        ' against the hero in effect now. For example, a rebuild as Knight, Male, Normal stores
        ' "0". Choosing Hero ("2") afterwards then finds the job and gender unchanged and takes
        ' the early path above.
        hidHero.Value = lstHero.SelectedItem.Value

        ' These hidden values go back to "0" only on a full rebuild. The hero-only path above
        ' returns before this point, so they survive a change of hero but not a change of job or
        ' gender.
        hidHands.Value = "0"
        ' Both hand-sock fields follow hidHands back to "0", the same start value that frmSim_Load
        ' gives all three.
        hidHandSocks1.Value = "0"
        hidHandSocks2.Value = "0"

        ' Items are only ever appended below, so each list is emptied first. Without the clear,
        ' the new job's items would stack after the old ones, and entries from the previous job or
        ' gender would stay selectable.
        lstPriName.Items.Clear()
        lstHelmName.Items.Clear()
        lstSuitName.Items.Clear()
        lstGauntName.Items.Clear()
        lstBootName.Items.Clear()
        ' The mask list is cleared and refilled with identical content on every full rebuild,
        ' since none of its items depend on job or gender. The clear is still needed because
        ' filling only appends.
        lstMaskName.Items.Clear()
        lstCloakName.Items.Clear()

        ' Each list gets a blank entry with value "0" at index 0. This gives every slot a "nothing
        ' equipped" choice that is the same for every job and gender. Real items use values from
        ' 26 upward, so "0" never names one.
        lstPriName.Items.Add(New ListItem("", "0"))
        ' The blank is index 0 in every list, so index 0 always means an empty slot. The index of
        ' a real item, by contrast, shifts with job and gender: index 1 of the helmet list is Pike
        ' Helmet (583) for a male and Silk Helmet (1113) for a female.
        lstHelmName.Items.Add(New ListItem("", "0"))
        lstSuitName.Items.Add(New ListItem("", "0"))
        lstGauntName.Items.Add(New ListItem("", "0"))
        lstBootName.Items.Add(New ListItem("", "0"))
        lstMaskName.Items.Add(New ListItem("", "0"))
        lstCloakName.Items.Add(New ListItem("", "0"))

        ' Index 0 is the blank entry just added, so a job or gender change always leaves every
        ' slot empty. Every later item is appended after it, so the selection stays on the blank
        ' entry through the rest of the method.
        lstPriName.SelectedIndex = 0
        ' Setting SelectedIndex can raise SelectedIndexChanged on each list while it holds only
        ' its blank entry. Any handler wired to these lists therefore sees an empty slot at this
        ' moment, before a single real item exists.
        lstHelmName.SelectedIndex = 0
        lstSuitName.SelectedIndex = 0
        lstGauntName.SelectedIndex = 0
        lstBootName.SelectedIndex = 0
        lstMaskName.SelectedIndex = 0
        lstCloakName.SelectedIndex = 0

        ' Each flag opens one block of items further down. A second-tier job sets two flags, its
        ' first-tier one and its own, so it receives both blocks. Flags not set by the Select Case
        ' keep their default of False.
        Dim blnMercenary As Boolean
        ' The flags are locals, so every full rebuild starts with all twelve False. The Select
        ' Case is the only place that raises them; none carries over from a previous rebuild.
        Dim blnMagician As Boolean
        Dim blnAssist As Boolean
        Dim blnAcrobat As Boolean
        Dim blnBlade As Boolean
        Dim blnKnight As Boolean
        Dim blnElementor As Boolean
        Dim blnPsykeeper As Boolean
        Dim blnRingmaster As Boolean
        Dim blnBillposter As Boolean
        Dim blnRanger As Boolean
        Dim blnJester As Boolean

        ' blnMale is assigned on both branches of the If below, so its Boolean default never
        ' decides which armor branch runs.
        Dim blnMale As Boolean
        ' Only a stored gender value of exactly "1" counts as male. Every other value, including
        ' an empty one, takes the female branch further down.
        If hidGender.Value = "1" Then
            ' fillList in frmSim_Load gives Female "0" and Male "1". With the gender list filled
            ' that way, this branch is taken exactly when Male is selected.
            blnMale = True
        Else
            blnMale = False
        End If

        ' The job value is converted with CInt, so it must be numeric. A non-numeric value throws
        ' InvalidCastException here, after the lists have already been cleared and the stored
        ' values overwritten. A number outside 1 to 12 matches no case and sets no flag, so the
        ' lists then hold only the items shared by every job.
        Select Case CInt(lstJob.SelectedItem.Value)
            ' Codes 1 to 4 are the first-tier jobs and set one flag each.
            Case 1
                ' Mercenary alone gets the 28 shared weapons and the 108 of its own block: 137
                ' weapon entries with the blank, or 138 for a male. Each armor slot gets 12 job
                ' items on top of the base, for example 1 + 4 + 12 = 17 helmets.
                blnMercenary = True
            Case 2
                ' Magician alone has 1 + 28 + 99 = 128 weapon entries for a female and 129 for a
                ' male. It gets the same 17 helmets as any first-tier job.
                blnMagician = True
            Case 3
                ' Assist alone has 1 + 28 + 100 = 129 weapon entries for a female and 130 for a
                ' male.
                blnAssist = True
            Case 4
                ' Acrobat alone has 1 + 28 + 66 = 95 weapon entries for a female and 96 for a
                ' male, and none of them is an Ultimate bow or yo-yo.
                blnAcrobat = True
            ' Codes 5 to 12 come in pairs that share a first-tier flag: 5 and 6 with Mercenary, 7
            ' and 8 with Magician, 9 and 10 with Assist, 11 and 12 with Acrobat. Each of these
            ' sets its first-tier flag as well as its own, and that is what gives it all the
            ' first-tier weapons and armor. A second-tier case that set only its own flag would
            ' get just its handful of extra items.
            Case 5
                ' Blade gets the Mercenary weapons plus two: 1 + 28 + 108 + 2 = 139 entries for a
                ' female and 140 for a male. Its armor grows by 10 per slot, giving 1 + 4 + 12 +
                ' 10 = 27 helmets.
                blnMercenary = True
                blnBlade = True
            Case 6
                ' Knight shares the Mercenary block with Blade, so the two weapon lists agree up
                ' to index 136. They differ only in what follows: two Vampire weapons for Blade,
                ' and 48 big swords and big axes for Knight.
                blnMercenary = True
                blnKnight = True
            Case 7
                ' Elementor has 1 + 28 + 99 + 1 = 129 weapon entries for a female and 130 for a
                ' male.
                blnMagician = True
                blnElementor = True
            Case 8
                ' Psykeeper has the same counts as Elementor. Its single extra weapon sits at the
                ' same index, 128, but with value 567 in place of 566.
                blnMagician = True
                blnPsykeeper = True
            Case 9
                ' Ringmaster has 1 + 28 + 100 + 1 = 130 weapon entries for a female and 131 for a
                ' male.
                blnAssist = True
                blnRingmaster = True
            Case 10
                ' Billposter has the same counts as Ringmaster. Its extra weapon sits at the same
                ' index, 129, with value 569 in place of 568.
                blnAssist = True
                blnBillposter = True
            Case 11
                ' Ranger has 1 + 28 + 66 + 6 = 101 weapon entries for a female and 102 for a male.
                blnAcrobat = True
                blnRanger = True
            Case 12
                ' Jester has the Ranger counts. Its six extra yo-yos take the same indices, 95 to
                ' 100, that the Ranger's six bows take.
                blnAcrobat = True
                blnJester = True
        End Select

        ' Items from here through the mask list are added for every job and gender. Across all
        ' seven lists the values rise by one from 26 to 1641 without repeating. A value therefore
        ' names exactly one item in exactly one list, and the order of the Add calls decides the
        ' order the user sees.
        lstPriName.Items.Add(New ListItem("1 Sword: Heart Stone", "26"))
        ' In the shared run a weapon's index is its value minus 25 for every job, because only the
        ' blank comes before it; Police Club is index 2 with value 27. That relation ends at index
        ' 29, where the job blocks begin. From there the same index holds different values for
        ' different jobs, so index and value can never stand in for each other.
        lstPriName.Items.Add(New ListItem("1 Sword: Police Club", "27"))
        lstPriName.Items.Add(New ListItem("1 Sword: Apple Wheat-Gluten", "28"))
        lstPriName.Items.Add(New ListItem("1 Sword: Bamboo Stick", "29"))
        lstPriName.Items.Add(New ListItem("1 Sword: Blood Red Umbrella", "30"))
        lstPriName.Items.Add(New ListItem("1 Sword: Pink Parasol", "31"))
        lstPriName.Items.Add(New ListItem("1 Sword: Wooden Sword", "32"))
        lstPriName.Items.Add(New ListItem("1 Sword: Long Sword", "33"))
        ' The leading numbers in these labels climb from 1 to 15 and then jump to 120. They are
        ' text only, and nothing in this method reads or sorts by them.
        lstPriName.Items.Add(New ListItem("5 Sword: Sword of BoBoKu", "34"))
        lstPriName.Items.Add(New ListItem("6 Sword: Hand Claw", "35"))
        lstPriName.Items.Add(New ListItem("10 Sword: Parmil Sword", "36"))

        lstPriName.Items.Add(New ListItem("13 Sword: Crimson Sword", "37"))
        lstPriName.Items.Add(New ListItem("15 Sword: Bravery Sword", "38"))
        lstPriName.Items.Add(New ListItem("15 Sword: Shining Sword", "39"))
        lstPriName.Items.Add(New ListItem("120 Sword: Ultimate Ancient One-hand Sword", "40"))

        ' The five shared axes take values 41 to 45, which are indices 16 to 20 for every job.
        lstPriName.Items.Add(New ListItem("5 Axe: Axe of Luda", "41"))
        lstPriName.Items.Add(New ListItem("9 Axe: Rodney Axe", "42"))
        lstPriName.Items.Add(New ListItem("13 Axe: Morrow Axe", "43"))
        lstPriName.Items.Add(New ListItem("15 Axe: Claw of Lawolf", "44"))
        lstPriName.Items.Add(New ListItem("120 Axe: Ultimate Ancient One-hand Axe", "45"))

        ' These weapon types are offered to every job, even though each type otherwise appears
        ' only in the block of the job that uses it.
        lstPriName.Items.Add(New ListItem("120 Big Sword: Ultimate Ancient Two-hand Sword", "46"))
        lstPriName.Items.Add(New ListItem("120 Big Axe: Ultimate Ancient Two-hand Axe", "47"))
        lstPriName.Items.Add(New ListItem("120 Staff: Ultimate Ancient Staff", "48"))
        lstPriName.Items.Add(New ListItem("120 Wand: Ultimate Ancient Wand", "49"))
        lstPriName.Items.Add(New ListItem("120 Stick: Ultimate Ancient Stick", "50"))
        lstPriName.Items.Add(New ListItem("120 Knuckle: Ultimate Ancient Knuckle", "51"))
        lstPriName.Items.Add(New ListItem("120 Bow: Ultimate Ancient Bow", "52"))
        ' Value 53 is the highest weapon value every job sees. Every weapon value above 53 depends
        ' on a job flag or, for 582 alone, on the gender.
        lstPriName.Items.Add(New ListItem("120 Yo-Yo: Ultimate Ancient Yo-Yo", "53"))

        ' Cloaks and masks have no job blocks, so these lists come out the same for every job. The
        ' only difference is the one male-only cloak added later.
        lstCloakName.Items.Add(New ListItem("Cloak of Strong", "54"))
        ' No flag adds a cloak, so a cloak's index is its value minus 53 for every job and gender.
        ' Cloak of Accord is index 2 with value 55, and the last shared cloak, value 117, is index
        ' 64.
        lstCloakName.Items.Add(New ListItem("Cloak of Accord", "55"))
        lstCloakName.Items.Add(New ListItem("Cloak of Quick", "56"))
        lstCloakName.Items.Add(New ListItem("Cloak of Wisdom", "57"))

        ' The four Low cloaks at 58 to 61 follow the same Strong, Accord, Quick, Wisdom order as
        ' the four above. Each is four values higher than its counterpart.
        lstCloakName.Items.Add(New ListItem("Cloak of Low Strong", "58"))
        lstCloakName.Items.Add(New ListItem("Cloak of Low Accord", "59"))
        lstCloakName.Items.Add(New ListItem("Cloak of Low Quick", "60"))
        lstCloakName.Items.Add(New ListItem("Cloak of Low Wisdom", "61"))

        ' School Event Gift, value 62, is index 9 of every cloak list, and the cloaks from here to
        ' 101 keep that offset of 53.
        lstCloakName.Items.Add(New ListItem("School Event Gift", "62"))
        lstCloakName.Items.Add(New ListItem("School Cloak(Untradable)", "63"))
        lstCloakName.Items.Add(New ListItem("Gaia Cloak", "64"))
        lstCloakName.Items.Add(New ListItem("Gaia Cloak(Bind)", "65"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak(Untradable)", "66"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of the Initiate", "67"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of Challenge(Bind)", "68"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of the Adept", "69"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of Courage(Bind)", "70"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of the Master", "71"))
        lstCloakName.Items.Add(New ListItem("Dragon Cloak of the Hero", "72"))
        lstCloakName.Items.Add(New ListItem("Cloak of Bravery", "73"))
        lstCloakName.Items.Add(New ListItem("Cloak of Brave(Bind)", "74"))
        lstCloakName.Items.Add(New ListItem("Cloak of honor", "75"))
        lstCloakName.Items.Add(New ListItem("Cloak of the Sea God", "76"))
        ' The flag cloaks take values 77 to 87, eleven in all, and the star sign cloaks take 88 to
        ' 100, thirteen in all.
        lstCloakName.Items.Add(New ListItem("USA Flag Cloak", "77"))
        lstCloakName.Items.Add(New ListItem("Chile Flag Cloak", "78"))
        lstCloakName.Items.Add(New ListItem("European Union Flag Cloak", "79"))
        lstCloakName.Items.Add(New ListItem("Japan Flag Cloak", "80"))
        lstCloakName.Items.Add(New ListItem("Philippines Flag Cloak", "81"))
        lstCloakName.Items.Add(New ListItem("Taiwan Flag Cloak", "82"))
        lstCloakName.Items.Add(New ListItem("Thailand Flag Cloak", "83"))
        lstCloakName.Items.Add(New ListItem("Brazil Flag Cloak", "84"))
        lstCloakName.Items.Add(New ListItem("Canada Flag Cloak", "85"))
        lstCloakName.Items.Add(New ListItem("Hong Kong Flag Cloak", "86"))
        lstCloakName.Items.Add(New ListItem("Venezuela Flag Cloak", "87"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Aries)", "88"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Taurus)", "89"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Gemini)", "90"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Cancer)", "91"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Leo)", "92"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Virgo)", "93"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Libra)", "94"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Scorpion)", "95"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Sagittarius)", "96"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Capricorn)", "97"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Aquarius)", "98"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Pisces)", "99"))
        lstCloakName.Items.Add(New ListItem("Star Sign Cloak (Serpent)", "100"))
        ' Cloak of Hero, value 101, is index 48. The country cloaks after it continue the same run
        ' without a gap.
        lstCloakName.Items.Add(New ListItem("Cloak of Hero", "101"))

        ' The country cloaks continue at 102 to 113, and the last four close the cloak run at 117.
        ' The next value, 118, opens the masks.
        lstCloakName.Items.Add(New ListItem("Cloak of Australia", "102"))
        lstCloakName.Items.Add(New ListItem("Cloak of France", "103"))
        lstCloakName.Items.Add(New ListItem("Cloak of United Kingdom", "104"))
        lstCloakName.Items.Add(New ListItem("Cloak of Germany", "105"))
        lstCloakName.Items.Add(New ListItem("Cloak of Italy", "106"))
        lstCloakName.Items.Add(New ListItem("Cloak of Spain", "107"))
        lstCloakName.Items.Add(New ListItem("Cloak of Argentina", "108"))
        lstCloakName.Items.Add(New ListItem("Cloak of Columbia", "109"))
        lstCloakName.Items.Add(New ListItem("Cloak of Mexico", "110"))
        lstCloakName.Items.Add(New ListItem("Cloak of Peru", "111"))
        lstCloakName.Items.Add(New ListItem("Cloak of Russia", "112"))
        lstCloakName.Items.Add(New ListItem("Cloak of Vietnam", "113"))
        lstCloakName.Items.Add(New ListItem("Korea Cloak(Untradable)", "114"))
        lstCloakName.Items.Add(New ListItem("Taegeuk Cloak", "115"))
        lstCloakName.Items.Add(New ListItem("Taeguk Cloak(Untradable) ", "116"))
        lstCloakName.Items.Add(New ListItem("Ultra Cloak of the Crown", "117"))

        ' Masks have no job or gender entries at all. Every character gets these same 25 masks
        ' after the blank entry.
        lstMaskName.Items.Add(New ListItem("Shiny Glasses", "118"))
        ' A mask's index is its value minus 117 for every character: Shiny Glasses is index 1 with
        ' 118, and Ball Mask 09 is index 25 with 142.
        lstMaskName.Items.Add(New ListItem("Paco Mask", "119"))
        lstMaskName.Items.Add(New ListItem("Foraim Mask", "120"))
        lstMaskName.Items.Add(New ListItem("Carnival Mask", "121"))
        lstMaskName.Items.Add(New ListItem("Bluebird Mask", "122"))
        lstMaskName.Items.Add(New ListItem("Ponycat Mask", "123"))
        lstMaskName.Items.Add(New ListItem("Fortrin Mask", "124"))
        lstMaskName.Items.Add(New ListItem("Bluenine Mask", "125"))
        lstMaskName.Items.Add(New ListItem("Fucat Mask", "126"))
        ' Colour variants get consecutive values, so the three Fashion Sunglasses are 127 to 129
        ' and the four plain Sunglasses 130 to 133.
        lstMaskName.Items.Add(New ListItem("Fashion Sunglasses (Red)", "127"))
        lstMaskName.Items.Add(New ListItem("Fashion Sunglasses (Orange)", "128"))
        lstMaskName.Items.Add(New ListItem("Fashion Sunglasses (Green)", "129"))
        lstMaskName.Items.Add(New ListItem("Sunglasses (Black)", "130"))
        lstMaskName.Items.Add(New ListItem("Sunglasses (White)", "131"))
        lstMaskName.Items.Add(New ListItem("Sunglasses (Red)", "132"))
        lstMaskName.Items.Add(New ListItem("Sunglasses (Blue)", "133"))
        lstMaskName.Items.Add(New ListItem("Glasses (Red)", "134"))
        lstMaskName.Items.Add(New ListItem("Glasses (Yellow)", "135"))
        lstMaskName.Items.Add(New ListItem("Glasses (Black)", "136"))
        lstMaskName.Items.Add(New ListItem("Glasses (Purple)", "137"))
        lstMaskName.Items.Add(New ListItem("Glasses (Green)", "138"))
        lstMaskName.Items.Add(New ListItem("Mini Glasses (White)", "139"))
        lstMaskName.Items.Add(New ListItem("Mini Glasses (Red)", "140"))
        lstMaskName.Items.Add(New ListItem("Mini Glasses (Blue)", "141"))
        ' 142 is the last value added for every character. From 143 on, each value depends on a
        ' job flag or on the gender.
        lstMaskName.Items.Add(New ListItem("Ball Mask 09", "142"))

        ' Block for job 1 and for jobs 5 and 6, which also set this flag: 61 swords and 47 axes,
        ' values 143 to 250. Items are appended in block order, so for a Blade or Knight all of
        ' these come before that job's own items. The list is grouped by job block and is not
        ' sorted by the leading number in the label.
        If blnMercenary = True Then
            ' For Mercenary, Blade and Knight the first item of this block, value 143, takes index
            ' 29, right after the 28 shared weapons. The same index 29 holds value 251 for a
            ' Magician and 350 for an Assist. This is why the weapon list has to be read by value
            ' and not by position.
            lstPriName.Items.Add(New ListItem("1 Sword: Penel Sword", "143"))
            ' The label "1 Sword: Crimson Sword" is added here and again three lines down with a
            ' different value, and a "13 Sword" item of the same name sits in the shared list at
            ' 37. Only the value tells these entries apart, so items have to be looked up by value
            ' and not by label.
            lstPriName.Items.Add(New ListItem("1 Sword: Crimson Sword", "144"))
            lstPriName.Items.Add(New ListItem("1 Sword: Broad Sword", "145"))
            lstPriName.Items.Add(New ListItem("1 Sword: Sirain Sword", "146"))
            lstPriName.Items.Add(New ListItem("1 Sword: Crimson Sword", "147"))
            lstPriName.Items.Add(New ListItem("1 Sword: Karlim Sword", "148"))
            lstPriName.Items.Add(New ListItem("1 Sword: Gemini Sword", "149"))
            lstPriName.Items.Add(New ListItem("1 Sword: Gore Sword", "150"))
            lstPriName.Items.Add(New ListItem("11 Sword: Kehin Sword", "151"))
            lstPriName.Items.Add(New ListItem("15 Sword: Petal Sword", "152"))
            lstPriName.Items.Add(New ListItem("15 Sword: Blink Sword", "153"))
            lstPriName.Items.Add(New ListItem("18 Sword: Arkon Sword", "154"))
            lstPriName.Items.Add(New ListItem("22 Sword: Outlaw Sword", "155"))
            lstPriName.Items.Add(New ListItem("24 Sword: Zirkan Sword", "156"))
            lstPriName.Items.Add(New ListItem("24 Sword: Sewal Sword", "157"))
            lstPriName.Items.Add(New ListItem("24 Sword: Mangchi Sword", "158"))
            lstPriName.Items.Add(New ListItem("24 Sword: Pinocchio  Sword", "159"))
            lstPriName.Items.Add(New ListItem("24 Sword: Emperor Sword", "160"))
            lstPriName.Items.Add(New ListItem("24 Sword: Sniperrin Sword", "161"))
            ' The Pericuum and Tritium pair recurs in the sword run (162, 163), the axe run (210,
            ' 211) and the staff, wand, stick and knuckle runs. The bow and yo-yo runs carry only
            ' a Tritium entry.
            lstPriName.Items.Add(New ListItem("25 Sword: Pericuum Sword", "162"))
            lstPriName.Items.Add(New ListItem("25 Sword: Tritium Sword", "163"))
            lstPriName.Items.Add(New ListItem("27 Sword: Fairslender Sword", "164"))
            lstPriName.Items.Add(New ListItem("27 Sword: Clip Sword", "165"))
            lstPriName.Items.Add(New ListItem("30 Sword: Iron of Clockworks", "166"))
            lstPriName.Items.Add(New ListItem("30 Sword: Entanale Sword", "167"))
            lstPriName.Items.Add(New ListItem("34 Sword: Strad Sword", "168"))
            lstPriName.Items.Add(New ListItem("34 Sword: Tao Sword", "169"))
            lstPriName.Items.Add(New ListItem("39 Sword: Sibak Sword", "170"))
            lstPriName.Items.Add(New ListItem("40 Sword: Sepal Sword", "171"))
            lstPriName.Items.Add(New ListItem("40 Sword: Cylos Sword", "172"))
            lstPriName.Items.Add(New ListItem("45 Sword: Flam Sword", "173"))
            lstPriName.Items.Add(New ListItem("45 Sword: Sword of Silver Sword", "174"))
            lstPriName.Items.Add(New ListItem("47 Sword: Invader Sword", "175"))
            lstPriName.Items.Add(New ListItem("47 Sword: Stitch Sword", "176"))
            lstPriName.Items.Add(New ListItem("51 Sword: Karmel Sword", "177"))
            lstPriName.Items.Add(New ListItem("55 Sword: Multiblade Sword", "178"))
            lstPriName.Items.Add(New ListItem("55 Sword: Panggril Sword", "179"))
            lstPriName.Items.Add(New ListItem("57 Sword: Sparkling Sword", "180"))
            lstPriName.Items.Add(New ListItem("60 Sword: Pre-Shyer Sword", "181"))
            ' Five swords in this run have an Ultimate version later on: Guardian 182 and 184,
            ' Historic 189 and 190, Angel 194 and 195, Legendary Golden 198 and 199, and Bloody
            ' 202 and 203. Only the Guardian pair has another sword between its two entries.
            lstPriName.Items.Add(New ListItem("60 Sword: Guardian Sword", "182"))
            lstPriName.Items.Add(New ListItem("60 Sword: Dretra Sword", "183"))
            lstPriName.Items.Add(New ListItem("60 Sword: Ultimate Guardian Sword", "184"))
            lstPriName.Items.Add(New ListItem("64 Sword: Carnage Sword", "185"))
            lstPriName.Items.Add(New ListItem("70 Sword: Janitor Sword", "186"))
            lstPriName.Items.Add(New ListItem("70 Sword: Sword of Ivillines", "187"))
            lstPriName.Items.Add(New ListItem("75 Sword: Blue Jade Sword", "188"))
            lstPriName.Items.Add(New ListItem("75 Sword: Historic Sword", "189"))
            lstPriName.Items.Add(New ListItem("75 Sword: Ultimate Historic Sword", "190"))
            lstPriName.Items.Add(New ListItem("80 Sword: Zeroth Sword", "191"))
            lstPriName.Items.Add(New ListItem("85 Sword: Emeryl Sword", "192"))
            lstPriName.Items.Add(New ListItem("90 Sword: Chainsing Sword", "193"))
            lstPriName.Items.Add(New ListItem("90 Sword: Angel Sword", "194"))
            lstPriName.Items.Add(New ListItem("90 Sword: Ultimate Angel Sword", "195"))
            lstPriName.Items.Add(New ListItem("95 Sword: Harpion Sword", "196"))
            lstPriName.Items.Add(New ListItem("100 Sword: Smiter Sword", "197"))
            lstPriName.Items.Add(New ListItem("105 Sword: Legendary Golden Sword", "198"))
            lstPriName.Items.Add(New ListItem("105 Sword: Ultimate Legendary Golden Sword", "199"))
            lstPriName.Items.Add(New ListItem("110 Sword: Shadeving Sword", "200"))
            lstPriName.Items.Add(New ListItem("120 Sword: Hotter Sword", "201"))
            lstPriName.Items.Add(New ListItem("120 Sword: Bloody Sword", "202"))
            lstPriName.Items.Add(New ListItem("120 Sword: Ultimate Bloody Sword", "203"))
            ' All 61 swords come before the first axe, so in a Mercenary's list Grabber Axe, value
            ' 204, is index 29 + 61 = 90. The two weapon types of a block are never interleaved.
            lstPriName.Items.Add(New ListItem("11 Axe: Grabber Axe", "204"))
            lstPriName.Items.Add(New ListItem("15 Axe: Curning Axe", "205"))
            lstPriName.Items.Add(New ListItem("15 Axe: Shyadin Axe", "206"))
            lstPriName.Items.Add(New ListItem("18 Axe: Karhem Axe", "207"))
            lstPriName.Items.Add(New ListItem("22 Axe: Bronze Axe", "208"))
            lstPriName.Items.Add(New ListItem("24 Axe: Crest Axe", "209"))
            lstPriName.Items.Add(New ListItem("25 Axe: Pericuum Axe", "210"))
            lstPriName.Items.Add(New ListItem("25 Axe: Tritium Axe", "211"))
            lstPriName.Items.Add(New ListItem("27 Axe: Grang Axe", "212"))
            lstPriName.Items.Add(New ListItem("27 Axe: Drone Axe", "213"))
            lstPriName.Items.Add(New ListItem("30 Axe: Elemental Axe", "214"))
            lstPriName.Items.Add(New ListItem("34 Axe: Canine Axe", "215"))
            lstPriName.Items.Add(New ListItem("34 Axe: Proem Axe", "216"))
            lstPriName.Items.Add(New ListItem("39 Axe: Crawler Axe", "217"))
            lstPriName.Items.Add(New ListItem("40 Axe: Corin Axe", "218"))
            lstPriName.Items.Add(New ListItem("40 Axe: Crow Axe", "219"))
            lstPriName.Items.Add(New ListItem("45 Axe: Drakhan Axe", "220"))
            lstPriName.Items.Add(New ListItem("45 Axe: Masquerpet Cutter", "221"))
            lstPriName.Items.Add(New ListItem("47 Axe: Raptor Axe", "222"))
            lstPriName.Items.Add(New ListItem("47 Axe: Berk Axe", "223"))
            lstPriName.Items.Add(New ListItem("51 Axe: Frenetic Axe", "224"))
            lstPriName.Items.Add(New ListItem("55 Axe: Ardalin Axe", "225"))
            lstPriName.Items.Add(New ListItem("55 Axe: Dolphin Axe", "226"))
            lstPriName.Items.Add(New ListItem("57 Axe: Critin Axe", "227"))
            lstPriName.Items.Add(New ListItem("60 Axe: Taytra Axe", "228"))
            ' The axe run has the same five Ultimate pairs as the swords, and here each pair is
            ' adjacent: Guardian 229 and 230, Historic 235 and 236, Angel 241 and 242, Legendary
            ' Golden 245 and 246, and Bloody 249 and 250.
            lstPriName.Items.Add(New ListItem("60 Axe: Guardian Axe", "229"))
            lstPriName.Items.Add(New ListItem("60 Axe: Ultimate Guardian Axe", "230"))
            lstPriName.Items.Add(New ListItem("64 Axe: Bonebar Axe", "231"))
            lstPriName.Items.Add(New ListItem("70 Axe: Luxior Axe", "232"))
            lstPriName.Items.Add(New ListItem("70 Axe: Axe of Ivillines", "233"))
            lstPriName.Items.Add(New ListItem("75 Axe: Exhaust Axe", "234"))
            lstPriName.Items.Add(New ListItem("75 Axe: Historic Axe", "235"))
            lstPriName.Items.Add(New ListItem("75 Axe: Ultimate Historic Axe", "236"))
            lstPriName.Items.Add(New ListItem("80 Axe: Shakyfin Axe", "237"))
            lstPriName.Items.Add(New ListItem("85 Axe: Qurion Axe", "238"))
            lstPriName.Items.Add(New ListItem("85 Axe: Hitch Axe", "239"))
            lstPriName.Items.Add(New ListItem("90 Axe: Catchy Axe", "240"))
            lstPriName.Items.Add(New ListItem("90 Axe: Angel Axe", "241"))
            lstPriName.Items.Add(New ListItem("90 Axe: Ultimate Angel Axe", "242"))
            lstPriName.Items.Add(New ListItem("95 Axe: Fellpeed Axe", "243"))
            lstPriName.Items.Add(New ListItem("100 Axe: Darcro Axe", "244"))
            lstPriName.Items.Add(New ListItem("105 Axe: Legendary Golden Axe", "245"))
            lstPriName.Items.Add(New ListItem("105 Axe: Ultimate Legendary Golden Axe", "246"))
            lstPriName.Items.Add(New ListItem("110 Axe: Waturan Axe", "247"))
            lstPriName.Items.Add(New ListItem("120 Axe: Lichiky Axe", "248"))
            lstPriName.Items.Add(New ListItem("120 Axe: Bloody Axe", "249"))
            ' Value 250 ends the Mercenary block at index 136. A Blade's list continues with 516
            ' and a Knight's with 518, because the Magician, Assist and Acrobat blocks add nothing
            ' for them.
            lstPriName.Items.Add(New ListItem("120 Axe: Ultimate Bloody Axe", "250"))
        End If

        ' Block for job 2 and for jobs 7 and 8: 49 staffs (251 to 299) and 50 wands (300 to 349).
        ' The "Ultimate" Guardian, Historic, Angel, Legendary Golden and Bloody versions are
        ' included here, so every Magician job sees them.
        If blnMagician = True Then
            ' For Magician, Elementor and Psykeeper nothing comes from the Mercenary block. So the
            ' first staff, value 251, also takes index 29, and the staffs fill indices 29 to 77.
            lstPriName.Items.Add(New ListItem("11 Staff: Shuprim Staff", "251"))
            lstPriName.Items.Add(New ListItem("15 Staff: Mile Staff", "252"))
            lstPriName.Items.Add(New ListItem("15 Staff: Nile Staff", "253"))
            lstPriName.Items.Add(New ListItem("15 Staff: Staff of Luena Lab", "254"))
            lstPriName.Items.Add(New ListItem("18 Staff: Vega Staff", "255"))
            lstPriName.Items.Add(New ListItem("22 Staff: Inner Staff", "256"))
            lstPriName.Items.Add(New ListItem("24 Staff: Papanew Staff", "257"))
            lstPriName.Items.Add(New ListItem("25 Staff: Pericuum Staff", "258"))
            lstPriName.Items.Add(New ListItem("25 Staff: Tritium Staff", "259"))
            lstPriName.Items.Add(New ListItem("27 Staff: Herald Staff", "260"))
            lstPriName.Items.Add(New ListItem("27 Staff: Addself Staff", "261"))
            lstPriName.Items.Add(New ListItem("30 Staff: Flaming Stick", "262"))
            lstPriName.Items.Add(New ListItem("34 Staff: Pinsi Staff", "263"))
            lstPriName.Items.Add(New ListItem("34 Staff: Sign Staff", "264"))
            lstPriName.Items.Add(New ListItem("39 Staff: Leafgale Staff", "265"))
            lstPriName.Items.Add(New ListItem("40 Staff: Ignis Staff", "266"))
            lstPriName.Items.Add(New ListItem("40 Staff: Teba Staff", "267"))
            lstPriName.Items.Add(New ListItem("45 Staff: Flam Staff", "268"))
            lstPriName.Items.Add(New ListItem("45 Staff: Stick of Vel Parpone", "269"))
            lstPriName.Items.Add(New ListItem("47 Staff: Sline Staff", "270"))
            lstPriName.Items.Add(New ListItem("47 Staff: Starwheel Staff", "271"))
            lstPriName.Items.Add(New ListItem("51 Staff: Venhill Staff", "272"))
            lstPriName.Items.Add(New ListItem("55 Staff: Karzam Staff", "273"))
            lstPriName.Items.Add(New ListItem("55 Staff: Astrol Staff", "274"))
            lstPriName.Items.Add(New ListItem("57 Staff: Sege Staff", "275"))
            lstPriName.Items.Add(New ListItem("60 Staff: Pre-Birdin Staff", "276"))
            lstPriName.Items.Add(New ListItem("60 Staff: Shamerel Staff", "277"))
            ' Guardian Staff, 278, and its Ultimate version, 279, are adjacent. So are the
            ' Historic (284, 285), Angel (290, 291), Legendary Golden (294, 295) and Bloody (298,
            ' 299) staff pairs.
            lstPriName.Items.Add(New ListItem("60 Staff: Guardian Staff", "278"))
            lstPriName.Items.Add(New ListItem("60 Staff: Ultimate Guardian Staff", "279"))
            lstPriName.Items.Add(New ListItem("64 Staff: Sheikane Staff", "280"))
            lstPriName.Items.Add(New ListItem("70 Staff: Twenkeen Staff", "281"))
            lstPriName.Items.Add(New ListItem("70 Staff: Staff of Ivillines", "282"))
            lstPriName.Items.Add(New ListItem("75 Staff: Ruofl Staff", "283"))
            lstPriName.Items.Add(New ListItem("75 Staff: Historic Staff", "284"))
            lstPriName.Items.Add(New ListItem("75 Staff: Ultimate Historic Staff", "285"))
            lstPriName.Items.Add(New ListItem("80 Staff: Featherwing Staff", "286"))
            lstPriName.Items.Add(New ListItem("85 Staff: Qurion Staff", "287"))
            lstPriName.Items.Add(New ListItem("85 Staff: Holyous Staff", "288"))
            lstPriName.Items.Add(New ListItem("90 Staff: Portel Staff", "289"))
            lstPriName.Items.Add(New ListItem("90 Staff: Angel Staff", "290"))
            lstPriName.Items.Add(New ListItem("90 Staff: Ultimate Angel Staff", "291"))
            lstPriName.Items.Add(New ListItem("95 Staff: Mariner Staff", "292"))
            lstPriName.Items.Add(New ListItem("100 Staff: Remodic Staff", "293"))
            lstPriName.Items.Add(New ListItem("105 Staff: Legendary Golden Staff", "294"))
            lstPriName.Items.Add(New ListItem("105 Staff: Ultimate Legendary Golden Staff", "295"))
            lstPriName.Items.Add(New ListItem("110 Staff: Elfyren Staff", "296"))
            lstPriName.Items.Add(New ListItem("120 Staff: Fosharpen Staff", "297"))
            lstPriName.Items.Add(New ListItem("120 Staff: Bloody Staff", "298"))
            lstPriName.Items.Add(New ListItem("120 Staff: Ultimate Bloody Staff", "299"))


            ' The wands follow the 49 staffs directly. Nefume Wand, value 300, is index 78 in a
            ' Magician's list, and the last wand, 349, is index 127.
            lstPriName.Items.Add(New ListItem("11 Wand: Nefume Wand", "300"))
            lstPriName.Items.Add(New ListItem("15 Wand: Mule Wand", "301"))
            lstPriName.Items.Add(New ListItem("15 Wand: Seal Wand", "302"))
            lstPriName.Items.Add(New ListItem("15 Wand: Cubic Wand", "303"))
            lstPriName.Items.Add(New ListItem("15 Wand: Lightened Wand", "304"))
            lstPriName.Items.Add(New ListItem("18 Wand: Dia Wand", "305"))
            lstPriName.Items.Add(New ListItem("22 Wand: Epi Wand", "306"))
            lstPriName.Items.Add(New ListItem("24 Wand: Dazzle Wand", "307"))
            lstPriName.Items.Add(New ListItem("25 Wand: Pericuum Wand", "308"))
            lstPriName.Items.Add(New ListItem("25 Wand: Tritium Wand", "309"))
            lstPriName.Items.Add(New ListItem("27 Wand: Niz Wand", "310"))
            lstPriName.Items.Add(New ListItem("27 Wand: Ruby Wand", "311"))
            lstPriName.Items.Add(New ListItem("30 Wand: Wand of Earthquake", "312"))
            lstPriName.Items.Add(New ListItem("34 Wand: Peny Wand", "313"))
            lstPriName.Items.Add(New ListItem("34 Wand: Kalis Wand", "314"))
            lstPriName.Items.Add(New ListItem("39 Wand: Eclipse Wand", "315"))
            lstPriName.Items.Add(New ListItem("40 Wand: Poly Wand", "316"))
            lstPriName.Items.Add(New ListItem("40 Wand: Mekerhill Wand", "317"))
            lstPriName.Items.Add(New ListItem("45 Wand: Fire Wand", "318"))
            lstPriName.Items.Add(New ListItem("45 Wand: Branch of Rhsis", "319"))
            lstPriName.Items.Add(New ListItem("47 Wand: Naz Wand", "320"))
            lstPriName.Items.Add(New ListItem("47 Wand: Zerem Wand", "321"))
            lstPriName.Items.Add(New ListItem("51 Wand: Saint Wand", "322"))
            lstPriName.Items.Add(New ListItem("55 Wand: Bluebow Wand", "323"))
            lstPriName.Items.Add(New ListItem("55 Wand: Splhail Wand", "324"))
            lstPriName.Items.Add(New ListItem("57 Wand: Rune Wand", "325"))
            lstPriName.Items.Add(New ListItem("60 Wand: Pre-Neplus Wand", "326"))
            lstPriName.Items.Add(New ListItem("60 Wand: Clrael Wand", "327"))
            lstPriName.Items.Add(New ListItem("60 Wand: Guardian Wand", "328"))
            lstPriName.Items.Add(New ListItem("60 Wand: Ultimate Guardian Wand", "329"))
            lstPriName.Items.Add(New ListItem("64 Wand: Mirage Wand", "330"))
            lstPriName.Items.Add(New ListItem("70 Wand: Aris Wand", "331"))
            lstPriName.Items.Add(New ListItem("70 Wand: Wand of Ivillines", "332"))
            lstPriName.Items.Add(New ListItem("75 Wand: Moira Wand", "333"))
            lstPriName.Items.Add(New ListItem("75 Wand: Historic Wand", "334"))
            lstPriName.Items.Add(New ListItem("75 Wand: Ultimate Historic Wand", "335"))
            lstPriName.Items.Add(New ListItem("80 Wand: Arcadia Wand", "336"))
            lstPriName.Items.Add(New ListItem("85 Wand: Qurion Wand", "337"))
            lstPriName.Items.Add(New ListItem("85 Wand: Taris Wand", "338"))
            lstPriName.Items.Add(New ListItem("90 Wand: Jalate Wand", "339"))
            lstPriName.Items.Add(New ListItem("90 Wand: Angel Wand", "340"))
            lstPriName.Items.Add(New ListItem("90 Wand: Ultimate Angel Wand", "341"))
            lstPriName.Items.Add(New ListItem("95 Wand: Kroril Wand", "342"))
            lstPriName.Items.Add(New ListItem("100 Wand: Rekis Wand", "343"))
            lstPriName.Items.Add(New ListItem("105 Wand: Legendary Golden Wand", "344"))
            lstPriName.Items.Add(New ListItem("105 Wand: Ultimate Legendary Golden Wand", "345"))
            lstPriName.Items.Add(New ListItem("110 Wand: Daris Wand", "346"))
            lstPriName.Items.Add(New ListItem("120 Wand: Lorai Wand", "347"))
            lstPriName.Items.Add(New ListItem("120 Wand: Bloody Wand", "348"))
            ' Value 349 ends this block. An Elementor's list continues with 566 and a Psykeeper's
            ' with 567, both at index 128, because the Assist and Acrobat blocks add nothing for
            ' them.
            lstPriName.Items.Add(New ListItem("120 Wand: Ultimate Bloody Wand", "349"))
        End If

        ' Block for job 3 and for jobs 9 and 10: 51 sticks (350 to 400) and 49 knuckles (401 to
        ' 449).
        If blnAssist = True Then
            ' For Assist, Ringmaster and Billposter the first stick, value 350, takes index 29,
            ' and the 51 sticks fill indices 29 to 79.
            lstPriName.Items.Add(New ListItem("11 Stick: Meryl Stick", "350"))
            lstPriName.Items.Add(New ListItem("15 Stick: Cheer Stick Devotion", "351"))
            lstPriName.Items.Add(New ListItem("15 Stick: Plim Stick", "352"))
            lstPriName.Items.Add(New ListItem("15 Stick: Scull Stick", "353"))
            lstPriName.Items.Add(New ListItem("15 Stick: Flarine Stick", "354"))
            lstPriName.Items.Add(New ListItem("18 Stick: Grim Stick", "355"))
            lstPriName.Items.Add(New ListItem("22 Stick: Huey Stick", "356"))
            lstPriName.Items.Add(New ListItem("24 Stick: PaPang Stick", "357"))
            lstPriName.Items.Add(New ListItem("24 Stick: Nightmare Stick", "358"))
            lstPriName.Items.Add(New ListItem("25 Stick: Pericuum Stick", "359"))
            lstPriName.Items.Add(New ListItem("25 Stick: Tritium Stick", "360"))
            lstPriName.Items.Add(New ListItem("27 Stick: Kudos Stick", "361"))
            lstPriName.Items.Add(New ListItem("27 Stick: Sayram Stick", "362"))
            lstPriName.Items.Add(New ListItem("30 Stick: Saint Guardian Stick", "363"))
            lstPriName.Items.Add(New ListItem("34 Stick: Dain Stick", "364"))
            lstPriName.Items.Add(New ListItem("34 Stick: Saint Stick", "365"))
            lstPriName.Items.Add(New ListItem("39 Stick: Sephy Stick", "366"))
            lstPriName.Items.Add(New ListItem("40 Stick: Flury Stick", "367"))
            lstPriName.Items.Add(New ListItem("40 Stick: Ninegale Stick", "368"))
            lstPriName.Items.Add(New ListItem("45 Stick: Barem Stick", "369"))
            lstPriName.Items.Add(New ListItem("45 Stick: Stick of Roritoren", "370"))
            lstPriName.Items.Add(New ListItem("47 Stick: Mirth Stick", "371"))
            lstPriName.Items.Add(New ListItem("47 Stick: Sizzle Stick", "372"))
            lstPriName.Items.Add(New ListItem("51 Stick: Bosl Stick", "373"))
            lstPriName.Items.Add(New ListItem("55 Stick: Sealine Stick", "374"))
            lstPriName.Items.Add(New ListItem("55 Stick: Pinacle Stick", "375"))
            lstPriName.Items.Add(New ListItem("57 Stick: Hyper Stick", "376"))
            lstPriName.Items.Add(New ListItem("60 Stick: Pre-Shabere Stick", "377"))
            lstPriName.Items.Add(New ListItem("60 Stick: Yakshadain Stick", "378"))
            lstPriName.Items.Add(New ListItem("60 Stick: Guardian Stick", "379"))
            lstPriName.Items.Add(New ListItem("60 Stick: Ultimate Guardian Stick", "380"))
            lstPriName.Items.Add(New ListItem("64 Stick: Rave Stick", "381"))
            lstPriName.Items.Add(New ListItem("70 Stick: Fanta Stick", "382"))
            lstPriName.Items.Add(New ListItem("70 Stick: Stick of Ivillines", "383"))
            lstPriName.Items.Add(New ListItem("75 Stick: Moralemine Stick", "384"))
            lstPriName.Items.Add(New ListItem("75 Stick: Historic Stick", "385"))
            lstPriName.Items.Add(New ListItem("75 Stick: Ultimate Historic Stick", "386"))
            lstPriName.Items.Add(New ListItem("80 Stick: Shinewing Stick", "387"))
            lstPriName.Items.Add(New ListItem("85 Stick: Qurion Stick", "388"))
            lstPriName.Items.Add(New ListItem("85 Stick: Shalow Stick", "389"))
            lstPriName.Items.Add(New ListItem("90 Stick: Prede Stick", "390"))
            lstPriName.Items.Add(New ListItem("90 Stick: Angel Stick", "391"))
            lstPriName.Items.Add(New ListItem("90 Stick: Ultimate Angel Stick", "392"))
            lstPriName.Items.Add(New ListItem("95 Stick: Leoss Stick", "393"))
            lstPriName.Items.Add(New ListItem("100 Stick: Forlas Stick", "394"))
            lstPriName.Items.Add(New ListItem("105 Stick: Legendary Golden Stick", "395"))
            lstPriName.Items.Add(New ListItem("105 Stick: Ultimate Legendary Golden Stick", "396"))
            lstPriName.Items.Add(New ListItem("110 Stick: Shait Stick", "397"))
            lstPriName.Items.Add(New ListItem("120 Stick: Garlain Stick", "398"))
            lstPriName.Items.Add(New ListItem("120 Stick: Bloody Stick", "399"))
            lstPriName.Items.Add(New ListItem("120 Stick: Ultimate Bloody Stick", "400"))
            ' The knuckles start right after the sticks, so Pazion Knuckle, value 401, is index 80
            ' and the last knuckle, 449, is index 128.
            lstPriName.Items.Add(New ListItem("11 Knuckle: Pazion Knuckle", "401"))
            lstPriName.Items.Add(New ListItem("15 Knuckle: Overam Knuckle", "402"))
            lstPriName.Items.Add(New ListItem("15 Knuckle: Sardine Knuckle", "403"))
            lstPriName.Items.Add(New ListItem("15 Knuckle: Irony Knuckle", "404"))
            lstPriName.Items.Add(New ListItem("18 Knuckle: Babil Knuckle", "405"))
            lstPriName.Items.Add(New ListItem("22 Knuckle: Twit Knuckle", "406"))
            lstPriName.Items.Add(New ListItem("24 Knuckle: Prenil Knuckle", "407"))
            lstPriName.Items.Add(New ListItem("25 Knuckle: Pericuum Knuckle", "408"))
            lstPriName.Items.Add(New ListItem("25 Knuckle: Tritium Knuckle", "409"))
            lstPriName.Items.Add(New ListItem("27 Knuckle: Xeno Knuckle", "410"))
            lstPriName.Items.Add(New ListItem("27 Knuckle: Side Knuckle", "411"))
            lstPriName.Items.Add(New ListItem("30 Knuckle: Steel Knuckle", "412"))
            lstPriName.Items.Add(New ListItem("34 Knuckle: Salamander Knuckle", "413"))
            lstPriName.Items.Add(New ListItem("34 Knuckle: Talin Knuckle", "414"))
            lstPriName.Items.Add(New ListItem("39 Knuckle: Gigaton Knuckle", "415"))
            lstPriName.Items.Add(New ListItem("40 Knuckle: Rigor Knuckle", "416"))
            lstPriName.Items.Add(New ListItem("40 Knuckle: Rampart Knuckle", "417"))
            lstPriName.Items.Add(New ListItem("45 Knuckle: Fist of Revenge", "418"))
            lstPriName.Items.Add(New ListItem("45 Knuckle: Paipol Knuckle", "419"))
            lstPriName.Items.Add(New ListItem("47 Knuckle: Revenant Knuckle", "420"))
            lstPriName.Items.Add(New ListItem("47 Knuckle: Marvel Knuckle", "421"))
            lstPriName.Items.Add(New ListItem("51 Knuckle: Appel Knuckle", "422"))
            lstPriName.Items.Add(New ListItem("55 Knuckle: Overpass Knuckle", "423"))
            lstPriName.Items.Add(New ListItem("55 Knuckle: Gravity Knuckle", "424"))
            lstPriName.Items.Add(New ListItem("57 Knuckle: Zikmoon Knuckle", "425"))
            lstPriName.Items.Add(New ListItem("60 Knuckle: Pre-Necrynzi Knuckle", "426"))
            lstPriName.Items.Add(New ListItem("60 Knuckle: Yakadain Knuckle", "427"))
            ' Guardian Knuckle, 428, and its Ultimate version, 429, are adjacent, like the
            ' Historic, Angel, Legendary Golden and Bloody knuckle pairs further down.
            lstPriName.Items.Add(New ListItem("60 Knuckle: Guardian Knuckle", "428"))
            lstPriName.Items.Add(New ListItem("60 Knuckle: Ultimate Guardian Knuckle", "429"))
            lstPriName.Items.Add(New ListItem("64 Knuckle: Corean Knuckle", "430"))
            lstPriName.Items.Add(New ListItem("70 Knuckle: Fistomber Knuckle", "431"))
            lstPriName.Items.Add(New ListItem("70 Knuckle: Gloves of Ivillines", "432"))
            lstPriName.Items.Add(New ListItem("75 Knuckle: Edoren Knuckle", "433"))
            lstPriName.Items.Add(New ListItem("75 Knuckle: Historic Knuckle", "434"))
            lstPriName.Items.Add(New ListItem("75 Knuckle: Ultimate Historic Knuckle", "435"))
            lstPriName.Items.Add(New ListItem("80 Knuckle: Skellock Knuckle", "436"))
            lstPriName.Items.Add(New ListItem("85 Knuckle: Qurion Knucle", "437"))
            lstPriName.Items.Add(New ListItem("85 Knuckle: Goldross Knuckle", "438"))
            lstPriName.Items.Add(New ListItem("90 Knuckle: Blesever Knuckle", "439"))
            lstPriName.Items.Add(New ListItem("90 Knuckle: Angel Glove", "440"))
            lstPriName.Items.Add(New ListItem("90 Knuckle: Ultimate Angel Glove", "441"))
            lstPriName.Items.Add(New ListItem("95 Knuckle: Muncuto Knuckle", "442"))
            lstPriName.Items.Add(New ListItem("100 Knuckle: Federhorn Knuckle", "443"))
            lstPriName.Items.Add(New ListItem("105 Knuckle: Legendary Golden Gloves", "444"))
            lstPriName.Items.Add(New ListItem("105 Knuckle: Ultimate Legendary Golden Gloves", "445"))
            lstPriName.Items.Add(New ListItem("110 Knuckle: Knighteel Knuckle", "446"))
            lstPriName.Items.Add(New ListItem("120 Knuckle: Lordorbl Knuckle", "447"))
            lstPriName.Items.Add(New ListItem("120 Knuckle: Bloody Knuckle", "448"))
            ' Value 449 ends the Assist block at index 128. A Ringmaster then gets 568 at index
            ' 129, and a Billposter gets 569 at the same index.
            lstPriName.Items.Add(New ListItem("120 Knuckle: Ultimate Bloody Knuckle", "449"))
        End If

        ' Block for job 4 and for jobs 11 and 12: 33 bows (450 to 482) and 33 yo-yos (483 to 515).
        ' The Mercenary, Magician and Assist blocks include their "Ultimate" weapons for the
        ' first-tier job too. The "Ultimate" bows and yo-yos are not in this block; they are added
        ' only in the Ranger and Jester blocks, so job 4 never lists them.
        If blnAcrobat = True Then
            ' For Acrobat, Ranger and Jester the first bow, value 450, takes index 29, and the 33
            ' bows fill indices 29 to 61.
            lstPriName.Items.Add(New ListItem("15 Bow: Woodness Bow", "450"))
            lstPriName.Items.Add(New ListItem("15 Bow: Greentin Bow", "451"))
            lstPriName.Items.Add(New ListItem("15 Bow: Bow of Accuracy", "452"))
            lstPriName.Items.Add(New ListItem("22 Bow: Stienger Bow", "453"))
            lstPriName.Items.Add(New ListItem("25 Bow: Tritium Bow", "454"))
            lstPriName.Items.Add(New ListItem("27 Bow: Clasemit Bow", "455"))
            lstPriName.Items.Add(New ListItem("27 Bow: Redianer Bow", "456"))
            lstPriName.Items.Add(New ListItem("30 Bow: Bow of Spirit", "457"))
            lstPriName.Items.Add(New ListItem("34 Bow: Cristia Bow", "458"))
            lstPriName.Items.Add(New ListItem("40 Bow: Irun Bow", "459"))
            lstPriName.Items.Add(New ListItem("40 Bow: Refometi Bow", "460"))
            lstPriName.Items.Add(New ListItem("45 Bow: Flaming Bow", "461"))
            lstPriName.Items.Add(New ListItem("47 Bow: Curusier Bow", "462"))
            lstPriName.Items.Add(New ListItem("47 Bow: Siggers Bow", "463"))
            lstPriName.Items.Add(New ListItem("55 Bow: Fullarch Bow", "464"))
            lstPriName.Items.Add(New ListItem("55 Bow: Setien Bow", "465"))
            ' Guardian Bow, 466, is index 45 and has no Ultimate version in this run. A Ranger
            ' receives Ultimate Guardian Bow, 570, at index 95, after all 66 Acrobat weapons, so
            ' the two sit 50 positions apart.
            lstPriName.Items.Add(New ListItem("60 Bow: Guardian Bow", "466"))
            lstPriName.Items.Add(New ListItem("64 Bow: Varife Bow", "467"))
            lstPriName.Items.Add(New ListItem("70 Bow: Defnan Bow", "468"))
            lstPriName.Items.Add(New ListItem("70 Bow: Bow of Ivillines", "469"))
            lstPriName.Items.Add(New ListItem("75 Bow: Hydron Bow", "470"))
            lstPriName.Items.Add(New ListItem("75 Bow: Historic Bow", "471"))
            lstPriName.Items.Add(New ListItem("80 Bow: Cenatin Bow", "472"))
            lstPriName.Items.Add(New ListItem("85 Bow: Qurion Bow", "473"))
            lstPriName.Items.Add(New ListItem("85 Bow: Cyron Bow", "474"))
            lstPriName.Items.Add(New ListItem("90 Bow: Sionic Bow", "475"))
            lstPriName.Items.Add(New ListItem("90 Bow: Angel Bow", "476"))
            lstPriName.Items.Add(New ListItem("95 Bow: Regen Bow", "477"))
            lstPriName.Items.Add(New ListItem("100 Bow: Fiont Bow", "478"))
            lstPriName.Items.Add(New ListItem("105 Bow: Legendary Golden Bow", "479"))
            lstPriName.Items.Add(New ListItem("110 Bow: Brouton Bow", "480"))
            lstPriName.Items.Add(New ListItem("120 Bow: Sevoy Bow", "481"))
            lstPriName.Items.Add(New ListItem("120 Bow: Bloody Bow", "482"))

            ' The yo-yos follow the bows directly: Itun, value 483, is index 62, and Bloody Yo-Yo,
            ' 515, is index 94.
            lstPriName.Items.Add(New ListItem("15 Yo-Yo: Itun", "483"))
            lstPriName.Items.Add(New ListItem("15 Yo-Yo: Slepint", "484"))
            lstPriName.Items.Add(New ListItem("15 Yo-Yo: Toy of Iblis", "485"))

            lstPriName.Items.Add(New ListItem("22 Yo-Yo: Client", "486"))
            lstPriName.Items.Add(New ListItem("25 Yo-Yo: Tritium Yoyo", "487"))
            lstPriName.Items.Add(New ListItem("27 Yo-Yo: Tensu", "488"))
            lstPriName.Items.Add(New ListItem("27 Yo-Yo: Emporer", "489"))
            lstPriName.Items.Add(New ListItem("30 Yo-Yo: Wheel of Wheelem", "490"))
            lstPriName.Items.Add(New ListItem("34 Yo-Yo: Dicein", "491"))
            lstPriName.Items.Add(New ListItem("40 Yo-Yo: Miragle", "492"))
            lstPriName.Items.Add(New ListItem("40 Yo-Yo: Ridener", "493"))
            lstPriName.Items.Add(New ListItem("45 Yo-Yo: Pulley of Clockworks", "494"))
            lstPriName.Items.Add(New ListItem("47 Yo-Yo: Firee", "495"))
            lstPriName.Items.Add(New ListItem("47 Yo-Yo: Immote", "496"))
            lstPriName.Items.Add(New ListItem("55 Yo-Yo: Stencil", "497"))
            lstPriName.Items.Add(New ListItem("55 Yo-Yo: Repoyit", "498"))
            ' Guardian Yo-Yo is index 62 + 16 = 78 in an Acrobat's list. A Jester's Ultimate
            ' Guardian Yo-Yo, 576, lands at index 95, after every yo-yo of this block.
            lstPriName.Items.Add(New ListItem("60 Yo-Yo: Guardian Yo-Yo", "499"))
            lstPriName.Items.Add(New ListItem("64 Yo-Yo: Gelonde", "500"))
            lstPriName.Items.Add(New ListItem("70 Yo-Yo: Wingfull", "501"))
            lstPriName.Items.Add(New ListItem("70 Yo-Yo: Yo-Yo of Ivillines", "502"))
            lstPriName.Items.Add(New ListItem("75 Yo-Yo: Anakun", "503"))
            lstPriName.Items.Add(New ListItem("75 Yo-Yo: Historic Yo-Yo", "504"))
            lstPriName.Items.Add(New ListItem("80 Yo-Yo: Circern", "505"))
            lstPriName.Items.Add(New ListItem("85 Yo-Yo: Qurion Yoyo", "506"))
            lstPriName.Items.Add(New ListItem("85 Yo-Yo: Mishend", "507"))
            lstPriName.Items.Add(New ListItem("90 Yo-Yo: Slinfes", "508"))
            lstPriName.Items.Add(New ListItem("90 Yo-Yo: Angel Yo-Yo", "509"))
            lstPriName.Items.Add(New ListItem("95 Yo-Yo: Akane", "510"))
            lstPriName.Items.Add(New ListItem("100 Yo-Yo: Clantob", "511"))
            lstPriName.Items.Add(New ListItem("105 Yo-Yo: Legendary Golden Yo-Yo", "512"))
            lstPriName.Items.Add(New ListItem("110 Yo-Yo: Enaphoon", "513"))
            lstPriName.Items.Add(New ListItem("120 Yo-Yo: Coroner", "514"))
            ' Value 515 ends the Acrobat block at index 94. A Ranger continues at index 95 with
            ' 570, a Jester with 576, and a plain male Acrobat with the Bruce Lee Fist, 582.
            lstPriName.Items.Add(New ListItem("120 Yo-Yo: Bloody Yo-Yo", "515"))
        End If

        ' Second-tier blocks only add to what the first-tier block put in and never remove
        ' anything. Blade adds just these two weapons.
        If blnBlade = True Then
            ' Both labels lead with 120, yet these two land at the end of a Blade's list, after
            ' every Mercenary axe. Vampire Blade is index 137, Vampire Axe is 138, and for a male
            ' the Bruce Lee Fist is 139.
            lstPriName.Items.Add(New ListItem("120 Sword: Ultimate Vampire Blade", "516"))
            lstPriName.Items.Add(New ListItem("120 Axe: Ultimate Vampire Axe", "517"))
        End If

        ' The Knight block adds 25 big swords (518 to 542) and 23 big axes (543 to 565). For
        ' example, a male Knight's weapon list ends with 1 blank + 28 shared + 108 Mercenary + 48
        ' Knight + 1 male-only = 186 entries; a female Knight has 185.
        If blnKnight = True Then
            ' Pre-BastardSword, value 518, takes index 137, the first position after the Mercenary
            ' weapons. That is the same index Vampire Blade holds for a Blade.
            lstPriName.Items.Add(New ListItem("60 Big Sword: Pre-BastardSword", "518"))
            lstPriName.Items.Add(New ListItem("60 Big Sword: Bastard Sword", "519"))
            lstPriName.Items.Add(New ListItem("60 Big Sword: Guardian Big Sword", "520"))
            lstPriName.Items.Add(New ListItem("60 Big Sword: Ultimate Guardian Big Sword", "521"))
            lstPriName.Items.Add(New ListItem("65 Big Sword: Two Handed Sword", "522"))
            lstPriName.Items.Add(New ListItem("70 Big Sword: Darkonizer", "523"))
            lstPriName.Items.Add(New ListItem("70 Big Sword: Great Sword of Ivillines", "524"))
            lstPriName.Items.Add(New ListItem("75 Big Sword: Adaptizer", "525"))
            lstPriName.Items.Add(New ListItem("75 Big Sword: Historic Big Sword", "526"))
            lstPriName.Items.Add(New ListItem("75 Big Sword: Ultimate Historic Big Sword", "527"))
            lstPriName.Items.Add(New ListItem("80 Big Sword: Zweigazer", "528"))
            lstPriName.Items.Add(New ListItem("85 Big Sword: Kaleonizer", "529"))
            lstPriName.Items.Add(New ListItem("85 Big Sword: Qurion Sword", "530"))
            lstPriName.Items.Add(New ListItem("90 Big Sword: Gootnizer", "531"))
            lstPriName.Items.Add(New ListItem("90 Big Sword: Angel Big Sword", "532"))
            lstPriName.Items.Add(New ListItem("90 Big Sword: Ultimate Angel Big Sword", "533"))
            lstPriName.Items.Add(New ListItem("95 Big Sword: Hauntizer", "534"))
            lstPriName.Items.Add(New ListItem("100 Big Sword: Clock Slayer", "535"))
            lstPriName.Items.Add(New ListItem("105 Big Sword: Legendary Golden Big Sword", "536"))
            lstPriName.Items.Add(New ListItem("105 Big Sword: Ultimate Legendary Golden Big Sword", "537"))
            lstPriName.Items.Add(New ListItem("110 Big Sword: Pieceslayer", "538"))
            lstPriName.Items.Add(New ListItem("120 Big Sword: Lasterslayer", "539"))
            lstPriName.Items.Add(New ListItem("120 Big Sword: Bloody Slayer", "540"))
            lstPriName.Items.Add(New ListItem("120 Big Sword: Ultimate Bloody Slayer", "541"))
            ' The big swords end with value 542 at index 161, so the big axes start at index 162
            ' with Two Handed Axe, value 543.
            lstPriName.Items.Add(New ListItem("120 Big Sword: Ultimate Vampire Slayer", "542"))

            lstPriName.Items.Add(New ListItem("60 Big Axe: Two Handed Axe", "543"))
            lstPriName.Items.Add(New ListItem("60 Big Axe: Guardian Ambidextrous Axe", "544"))
            lstPriName.Items.Add(New ListItem("60 Big Axe: Ultimate Guardian Ambidextrous Axe", "545"))
            lstPriName.Items.Add(New ListItem("65 Big Axe: Great Axe", "546"))
            lstPriName.Items.Add(New ListItem("70 Big Axe: Kergnition", "547"))
            lstPriName.Items.Add(New ListItem("70 Big Axe: Great Axe of Ivillines", "548"))
            lstPriName.Items.Add(New ListItem("75 Big Axe: Lurknition", "549"))
            lstPriName.Items.Add(New ListItem("75 Big Axe: Historic Ambidextrous Axe", "550"))
            lstPriName.Items.Add(New ListItem("75 Big Axe: Ultimate Historic Ambidextrous Axe", "551"))
            lstPriName.Items.Add(New ListItem("80 Big Axe: Avnition", "552"))
            lstPriName.Items.Add(New ListItem("85 Big Axe: Kanainition", "553"))
            lstPriName.Items.Add(New ListItem("90 Big Axe: Orcanition", "554"))
            lstPriName.Items.Add(New ListItem("90 Big Axe: Angel Ambidextrous Axe", "555"))
            lstPriName.Items.Add(New ListItem("90 Big Axe: Ultimate Angel Two-Handed Axe", "556"))
            lstPriName.Items.Add(New ListItem("95 Big Axe: Linition", "557"))
            lstPriName.Items.Add(New ListItem("100 Big Axe: Hardinition", "558"))
            lstPriName.Items.Add(New ListItem("105 Big Axe: Legendary Big Golden Axe", "559"))
            lstPriName.Items.Add(New ListItem("105 Big Axe: Ultimate Legendary Big Golden Axe", "560"))
            lstPriName.Items.Add(New ListItem("110 Big Axe: Piecenition", "561"))
            lstPriName.Items.Add(New ListItem("120 Big Axe: Lasternition", "562"))
            lstPriName.Items.Add(New ListItem("120 Big Axe: Bloody Two-Handed Axe", "563"))
            lstPriName.Items.Add(New ListItem("120 Big Axe: Ultimate Bloody Two-hand Axe", "564"))
            ' Value 565 ends the Knight weapons at index 184. A male Knight's list then takes the
            ' Bruce Lee Fist at index 185.
            lstPriName.Items.Add(New ListItem("120 Big Axe: Ultimate Vampire Two-hand Axe", "565"))

        End If

        ' Elementor, Psykeeper, Billposter and Ringmaster each add a single weapon on top of their
        ' first-tier block.
        If blnElementor = True Then
            ' For an Elementor this is index 128, straight after Ultimate Bloody Wand at index
            ' 127.
            lstPriName.Items.Add(New ListItem("120 Staff: Ultimate Vampire Staff", "566"))
        End If

        If blnPsykeeper = True Then
            ' For a Psykeeper the same index 128 holds value 567, so index 128 names a different
            ' weapon for each of the two Magician jobs.
            lstPriName.Items.Add(New ListItem("120 Wand: Ultimate Vampire Wand", "567"))
        End If

        If blnRingmaster = True Then
            ' For a Ringmaster this is index 129, right after the last knuckle at 128.
            lstPriName.Items.Add(New ListItem("120 Stick: Ultimate Vampire Stick", "568"))
        End If

        If blnBillposter = True Then
            ' For a Billposter the same index 129 holds value 569.
            lstPriName.Items.Add(New ListItem("120 Knuckle: Ultimate Vampire Knuckle", "569"))
        End If

        ' Ranger and Jester each add six weapons (570 to 575 and 576 to 581). These include the
        ' "Ultimate" versions that the Acrobat block leaves out.
        If blnRanger = True Then

            ' A Ranger's six additions sit at indices 95 to 100, so within this run the value is
            ' the index plus 475.
            lstPriName.Items.Add(New ListItem("60 Bow: Ultimate Guardian Bow", "570"))
            lstPriName.Items.Add(New ListItem("75 Bow: Ultimate Historic Bow", "571"))
            lstPriName.Items.Add(New ListItem("90 Bow: Ultimate Angel Bow", "572"))
            lstPriName.Items.Add(New ListItem("105 Bow: Ultimate Legendary Golden Bow", "573"))
            lstPriName.Items.Add(New ListItem("120 Bow: Ultimate Bloody Bow", "574"))
            lstPriName.Items.Add(New ListItem("120 Bow: Ultimate Vampire Bow", "575"))
        End If

        If blnJester = True Then

            ' A Jester's six additions take the same indices, 95 to 100, as a Ranger's bows, with
            ' values six higher: here the value is the index plus 481.
            lstPriName.Items.Add(New ListItem("60 Yo-Yo: Ultimate Guardian Yo-Yo", "576"))
            lstPriName.Items.Add(New ListItem("75 Yo-Yo: Ultimate Historic Yo-Yo", "577"))
            lstPriName.Items.Add(New ListItem("90 Yo-Yo: Ultimate Angel Yo-Yo", "578"))
            lstPriName.Items.Add(New ListItem("105 Yo-Yo: Ultimate Legendary Golden Yo-Yo", "579"))
            lstPriName.Items.Add(New ListItem("120 Yo-Yo: Ultimate Bloody Yo-Yo", "580"))
            lstPriName.Items.Add(New ListItem("120 Yo-Yo: Ultimate Vampire Yo-Yo", "581"))
        End If


        ' Helmet, suit, gauntlet and boot items are added only inside this If and its Else, so
        ' every armor item belongs to one gender. The same label can carry a different value for
        ' each gender: Vagrant Suit is 590 here and 1120 in the female branch, and Dunkan Helmet
        ' is 585 and 1115. A gender change alone therefore forces the full rebuild at the top.
        If blnMale = True Then
            ' Added for every male character whatever the job, and after all job weapons, so it is
            ' the last entry of a male weapon list. The female branch adds no weapon.
            lstPriName.Items.Add(New ListItem("1 Knuckle: Bruce Lee Fist", "582"))

            ' Male base armor for every job, including a job value that matched no case: 4
            ' helmets, 5 suits, 4 gauntlets and 4 boots.
            lstHelmName.Items.Add(New ListItem("4: Pike Helmet", "583"))
            ' In every male helmet list the base helmets hold indices 1 to 4, where the index is
            ' the value minus 582. Job sets follow from index 5.
            lstHelmName.Items.Add(New ListItem("5: Parmil Helmet", "584"))
            lstHelmName.Items.Add(New ListItem("6: Dunkan Helmet", "585"))
            lstHelmName.Items.Add(New ListItem("9: Iner Helmet", "586"))

            ' There are five base suits but only four base items in each other slot. Job suits
            ' therefore start at index 6, while job helmets, gauntlets and boots start at index 5.
            lstSuitName.Items.Add(New ListItem("1: Cotton Suit", "587"))
            lstSuitName.Items.Add(New ListItem("4: Pike Suit", "588"))
            lstSuitName.Items.Add(New ListItem("5: Parmil Suit", "589"))
            lstSuitName.Items.Add(New ListItem("9: Vagrant Suit", "590"))
            lstSuitName.Items.Add(New ListItem("9: Iner Suit", "591"))

            ' The base gauntlets are indices 1 to 4, each index being the value minus 591.
            lstGauntName.Items.Add(New ListItem("1: Cotton Gauntlet", "592"))
            lstGauntName.Items.Add(New ListItem("4: Pike Gauntlet", "593"))
            lstGauntName.Items.Add(New ListItem("5: Parmil Gauntlet", "594"))
            lstGauntName.Items.Add(New ListItem("9: Iner Gauntlet", "595"))

            ' The base boots are indices 1 to 4, each index being the value minus 595.
            lstBootName.Items.Add(New ListItem("1: Cotton Boots", "596"))
            lstBootName.Items.Add(New ListItem("4: Pike Boots", "597"))
            lstBootName.Items.Add(New ListItem("5: Parmil Boots", "598"))
            lstBootName.Items.Add(New ListItem("9: Iner Boots", "599"))

            ' The only gender-specific cloak. It is appended after the 64 shared cloaks, so a male
            ' cloak list has 66 entries with the blank one and a female list has 65.
            lstCloakName.Items.Add(New ListItem("Superhero Cloak", "600"))

            ' Inside the gender branch the job blocks repeat the same flag checks as the weapon
            ' blocks, so a second-tier job again gets its first-tier armor and then its own. Each
            ' first-tier block adds 12 items per slot and each second-tier block adds 10. For
            ' example, a male Knight's helmet list holds 1 blank + 4 base + 12 Mercenary + 10
            ' Knight = 27 entries.
            If blnMercenary = True Then

                ' In a male Mercenary, Blade or Knight helmet list these twelve helmets take
                ' indices 5 to 16, so a second-tier set starts at index 17.
                lstHelmName.Items.Add(New ListItem("15: Petal Helmet", "601"))
                lstHelmName.Items.Add(New ListItem("15: Mythic Helmet", "602"))
                lstHelmName.Items.Add(New ListItem("24: Fortune Helmet", "603"))
                lstHelmName.Items.Add(New ListItem("30: Comet Helmet", "604"))
                lstHelmName.Items.Add(New ListItem("33: Valor Helmet", "605"))
                lstHelmName.Items.Add(New ListItem("43: Vigor Helmet", "606"))
                lstHelmName.Items.Add(New ListItem("45: Panggril Helmet", "607"))
                lstHelmName.Items.Add(New ListItem("50: Shamutra Helmet", "608"))
                lstHelmName.Items.Add(New ListItem("53: Beast Helmet", "609"))
                lstHelmName.Items.Add(New ListItem("60: Recorn Helmet", "610"))
                lstHelmName.Items.Add(New ListItem("60: Koon Helmet", "611"))
                lstHelmName.Items.Add(New ListItem("60: Hodr Helmet", "612"))

                ' Because of the fifth base suit, these suits take indices 6 to 17, one position
                ' later than the matching helmets.
                lstSuitName.Items.Add(New ListItem("15: Petal Suit", "613"))
                lstSuitName.Items.Add(New ListItem("15: Mythic Suit", "614"))
                lstSuitName.Items.Add(New ListItem("24: Fortune Suit", "615"))
                lstSuitName.Items.Add(New ListItem("30: Comet Suit", "616"))
                lstSuitName.Items.Add(New ListItem("33: Valor Suit", "617"))
                lstSuitName.Items.Add(New ListItem("43: Vigor Suit", "618"))
                lstSuitName.Items.Add(New ListItem("45: Panggril Suit", "619"))
                lstSuitName.Items.Add(New ListItem("50: Shamutra Suit", "620"))
                lstSuitName.Items.Add(New ListItem("53: Beast Suit", "621"))
                lstSuitName.Items.Add(New ListItem("60: Recorn Suit", "622"))
                lstSuitName.Items.Add(New ListItem("60: Koon Suit", "623"))
                lstSuitName.Items.Add(New ListItem("60: Hodr Suit", "624"))

                ' The last piece of the set shows the step across all four slots: Hodr is helmet
                ' 612, suit 624, gauntlet 636 and boots 648, the block's last value.
                lstGauntName.Items.Add(New ListItem("15: Petal Gauntlet", "625"))
                lstGauntName.Items.Add(New ListItem("15: Mythic Gauntlet", "626"))
                lstGauntName.Items.Add(New ListItem("24: Fortune Gauntlet", "627"))
                lstGauntName.Items.Add(New ListItem("30: Comet Gauntlet", "628"))
                lstGauntName.Items.Add(New ListItem("33: Valor Gauntlet", "629"))
                lstGauntName.Items.Add(New ListItem("43: Vigor Gauntlet", "630"))
                lstGauntName.Items.Add(New ListItem("45: Panggril Gauntlet", "631"))
                lstGauntName.Items.Add(New ListItem("50: Shamutra Gauntlet", "632"))
                lstGauntName.Items.Add(New ListItem("53: Beast Gauntlet", "633"))
                lstGauntName.Items.Add(New ListItem("60: Recorn Gauntlet", "634"))
                lstGauntName.Items.Add(New ListItem("60: Koon Gauntlet", "635"))
                lstGauntName.Items.Add(New ListItem("60: Hodr Gauntlet", "636"))

                ' The boots close the block at 637 to 648, so the next set, Magician, starts at
                ' 649 with no gap.
                lstBootName.Items.Add(New ListItem("15: Petal Boots", "637"))
                lstBootName.Items.Add(New ListItem("15: Mythic Boots", "638"))
                lstBootName.Items.Add(New ListItem("24: Fortune Boots", "639"))
                lstBootName.Items.Add(New ListItem("30: Comet Boots", "640"))
                lstBootName.Items.Add(New ListItem("33: Valor Boots", "641"))
                lstBootName.Items.Add(New ListItem("43: Vigor Boots", "642"))
                lstBootName.Items.Add(New ListItem("45: Panggril Boots", "643"))
                lstBootName.Items.Add(New ListItem("50: Shamutra Boots", "644"))
                lstBootName.Items.Add(New ListItem("53: Beast Boots", "645"))
                lstBootName.Items.Add(New ListItem("60: Recorn Boots", "646"))
                lstBootName.Items.Add(New ListItem("60: Koon Boots", "647"))
                lstBootName.Items.Add(New ListItem("60: Hodr Boots", "648"))
            End If

            If blnMagician = True Then
                ' Every first-tier set spans 48 values, 12 per slot over four slots, so the male
                ' sets start 48 apart: Mercenary 601, Magician 649, Assist 697 and Acrobat 745.
                lstHelmName.Items.Add(New ListItem("15: Seer Helmet", "649"))
                lstHelmName.Items.Add(New ListItem("15: Dice Helmet", "650"))
                lstHelmName.Items.Add(New ListItem("24: Shuffle Helmet", "651"))
                lstHelmName.Items.Add(New ListItem("30: Sorain Helmet", "652"))
                lstHelmName.Items.Add(New ListItem("33: Coring Helmet", "653"))
                lstHelmName.Items.Add(New ListItem("43: Ditch Helmet", "654"))
                lstHelmName.Items.Add(New ListItem("45: Teba Helmet", "655"))
                lstHelmName.Items.Add(New ListItem("50: Forgiel Helmet", "656"))
                lstHelmName.Items.Add(New ListItem("53: Props Helmet", "657"))
                lstHelmName.Items.Add(New ListItem("60: Ahes Helmet", "658"))
                lstHelmName.Items.Add(New ListItem("60: Hagal Helmet", "659"))
                lstHelmName.Items.Add(New ListItem("60: Maclir Helmet", "660"))

                ' For a male Magician, Seer Suit takes index 6, and Maclir Suit, 672, takes index
                ' 17.
                lstSuitName.Items.Add(New ListItem("15: Seer Suit", "661"))
                lstSuitName.Items.Add(New ListItem("15: Dice Suit", "662"))
                lstSuitName.Items.Add(New ListItem("24: Shuffle Suit", "663"))
                lstSuitName.Items.Add(New ListItem("30: Sorain Suit", "664"))
                lstSuitName.Items.Add(New ListItem("33: Coring Suit", "665"))
                lstSuitName.Items.Add(New ListItem("43: Ditch Suit", "666"))
                lstSuitName.Items.Add(New ListItem("45: Teba Suit", "667"))
                lstSuitName.Items.Add(New ListItem("50: Forgiel Suit", "668"))
                lstSuitName.Items.Add(New ListItem("53: Props Suit", "669"))
                lstSuitName.Items.Add(New ListItem("60: Ahes Suit", "670"))
                lstSuitName.Items.Add(New ListItem("60: Hagal Suit", "671"))
                lstSuitName.Items.Add(New ListItem("60: Maclir Suit", "672"))

                lstGauntName.Items.Add(New ListItem("15: Seer Gauntlet", "673"))
                lstGauntName.Items.Add(New ListItem("15: Dice Gauntlet", "674"))
                lstGauntName.Items.Add(New ListItem("24: Shuffle Gauntlet", "675"))
                lstGauntName.Items.Add(New ListItem("30: Sorain Gauntlet", "676"))
                lstGauntName.Items.Add(New ListItem("33: Coring Gauntlet", "677"))
                lstGauntName.Items.Add(New ListItem("43: Ditch Gauntlet", "678"))
                lstGauntName.Items.Add(New ListItem("45: Teba Gauntlet", "679"))
                lstGauntName.Items.Add(New ListItem("50: Forgiel Gauntlet", "680"))
                lstGauntName.Items.Add(New ListItem("53: Props Gauntlet", "681"))
                lstGauntName.Items.Add(New ListItem("60: Ahes Gauntlet", "682"))
                lstGauntName.Items.Add(New ListItem("60: Hagal Gauntlet", "683"))
                lstGauntName.Items.Add(New ListItem("60: Maclir Gauntlet", "684"))

                ' Seer Boots, 685, is index 5 of a male Magician's boot list, the same index as
                ' Petal Boots, 637, for a Mercenary.
                lstBootName.Items.Add(New ListItem("15: Seer Boots", "685"))
                lstBootName.Items.Add(New ListItem("15: Dice Boots", "686"))
                lstBootName.Items.Add(New ListItem("24: Shuffle Boots", "687"))
                lstBootName.Items.Add(New ListItem("30: Sorain Boots", "688"))
                lstBootName.Items.Add(New ListItem("33: Coring Boots", "689"))
                lstBootName.Items.Add(New ListItem("43: Ditch Boots", "690"))
                lstBootName.Items.Add(New ListItem("45: Teba Boots", "691"))
                lstBootName.Items.Add(New ListItem("50: Forgiel Boots", "692"))
                lstBootName.Items.Add(New ListItem("53: Props Boots", "693"))
                lstBootName.Items.Add(New ListItem("60: Ahes Boots", "694"))
                lstBootName.Items.Add(New ListItem("60: Hagal Boots", "695"))
                lstBootName.Items.Add(New ListItem("60: Maclir Boots", "696"))
            End If

            If blnAssist = True Then
                ' A male Assist, Ringmaster or Billposter skips the Mercenary and Magician sets.
                ' Sardine Helmet, 697, therefore takes index 5, the position Petal Helmet holds
                ' for a Mercenary.
                lstHelmName.Items.Add(New ListItem("15: Sardine Helmet", "697"))
                lstHelmName.Items.Add(New ListItem("15: Breeze Helmet", "698"))
                lstHelmName.Items.Add(New ListItem("24: Gale Helmet", "699"))
                lstHelmName.Items.Add(New ListItem("30: Talin Helmet", "700"))
                lstHelmName.Items.Add(New ListItem("33: Storm Helmet", "701"))
                lstHelmName.Items.Add(New ListItem("43: Cloud Helmet", "702"))
                lstHelmName.Items.Add(New ListItem("45: Wedge Helmet", "703"))
                lstHelmName.Items.Add(New ListItem("50: Rashadain Helmet", "704"))
                lstHelmName.Items.Add(New ListItem("53: Saturn Helmet", "705"))
                lstHelmName.Items.Add(New ListItem("60: Shurand Helmet", "706"))
                lstHelmName.Items.Add(New ListItem("60: Beok Helmet", "707"))
                lstHelmName.Items.Add(New ListItem("60: Dian Helmet", "708"))

                ' Sardine Suit, 709, is index 6 of an Assist suit list, one later than the
                ' matching helmet because of the fifth base suit.
                lstSuitName.Items.Add(New ListItem("15: Sardine Suit", "709"))
                lstSuitName.Items.Add(New ListItem("15: Breeze Suit", "710"))
                lstSuitName.Items.Add(New ListItem("24: Gale Suit", "711"))
                lstSuitName.Items.Add(New ListItem("30: Talin Suit", "712"))
                lstSuitName.Items.Add(New ListItem("33: Storm Suit", "713"))
                lstSuitName.Items.Add(New ListItem("43: Cloud Suit", "714"))
                lstSuitName.Items.Add(New ListItem("45: Wedge Suit", "715"))
                lstSuitName.Items.Add(New ListItem("50: Rashadain Suit", "716"))
                lstSuitName.Items.Add(New ListItem("53: Saturn Suit", "717"))
                lstSuitName.Items.Add(New ListItem("60: Shurand Suit", "718"))
                lstSuitName.Items.Add(New ListItem("60: Beok Suit", "719"))
                lstSuitName.Items.Add(New ListItem("60: Dian Suit", "720"))

                lstGauntName.Items.Add(New ListItem("15: Sardine Gauntlet", "721"))
                lstGauntName.Items.Add(New ListItem("15: Breeze Gauntlet", "722"))
                lstGauntName.Items.Add(New ListItem("24: Gale Gauntlet", "723"))
                lstGauntName.Items.Add(New ListItem("30: Talin Gauntlet", "724"))
                lstGauntName.Items.Add(New ListItem("33: Storm Gauntlet", "725"))
                lstGauntName.Items.Add(New ListItem("43: Cloud Gauntlet", "726"))
                lstGauntName.Items.Add(New ListItem("45: Wedge Gauntlet", "727"))
                lstGauntName.Items.Add(New ListItem("50: Rashadain Gauntlet", "728"))
                lstGauntName.Items.Add(New ListItem("53: Saturn Gauntlet", "729"))
                lstGauntName.Items.Add(New ListItem("60: Shurand Gauntlet", "730"))
                lstGauntName.Items.Add(New ListItem("60: Beok Gauntlet", "731"))
                lstGauntName.Items.Add(New ListItem("60: Dian Gauntlet", "732"))

                lstBootName.Items.Add(New ListItem("15: Sardine Boots", "733"))
                lstBootName.Items.Add(New ListItem("15: Breeze Boots", "734"))
                lstBootName.Items.Add(New ListItem("24: Gale Boots", "735"))
                lstBootName.Items.Add(New ListItem("30: Talin Boots", "736"))
                lstBootName.Items.Add(New ListItem("33: Storm Boots", "737"))
                lstBootName.Items.Add(New ListItem("43: Cloud Boots", "738"))
                lstBootName.Items.Add(New ListItem("45: Wedge Boots", "739"))
                lstBootName.Items.Add(New ListItem("50: Rashadain Boots", "740"))
                lstBootName.Items.Add(New ListItem("53: Saturn Boots", "741"))
                lstBootName.Items.Add(New ListItem("60: Shurand Boots", "742"))
                lstBootName.Items.Add(New ListItem("60: Beok Boots", "743"))
                lstBootName.Items.Add(New ListItem("60: Dian Boots", "744"))
            End If

            If blnAcrobat = True Then
                ' Slepint Helmet, 745, is index 5 for Acrobat, Ranger and Jester. Silven Boots,
                ' 792, ends the last male first-tier set.
                lstHelmName.Items.Add(New ListItem("15: Slepint Helmet", "745"))
                lstHelmName.Items.Add(New ListItem("15: Syner Helmet", "746"))
                lstHelmName.Items.Add(New ListItem("24: Vilet Helmet", "747"))
                lstHelmName.Items.Add(New ListItem("30: Layered Helmet", "748"))
                lstHelmName.Items.Add(New ListItem("33: Phrinde Helmet", "749"))
                lstHelmName.Items.Add(New ListItem("43: Fethertin Helmet", "750"))
                lstHelmName.Items.Add(New ListItem("45: Cruiser Helmet", "751"))
                lstHelmName.Items.Add(New ListItem("50: Rorend Helmet", "752"))
                lstHelmName.Items.Add(New ListItem("53: Redble Helmet", "753"))
                lstHelmName.Items.Add(New ListItem("60: Rebron Helmet", "754"))
                lstHelmName.Items.Add(New ListItem("60: Touflak Helmet", "755"))
                lstHelmName.Items.Add(New ListItem("60: Silven Helmet", "756"))

                lstSuitName.Items.Add(New ListItem("15: Slepint Suit", "757"))
                lstSuitName.Items.Add(New ListItem("15: Syner Suit", "758"))
                lstSuitName.Items.Add(New ListItem("24: Vilet Suit", "759"))
                lstSuitName.Items.Add(New ListItem("30: Layered Suit", "760"))
                lstSuitName.Items.Add(New ListItem("33: Phrinde Suit", "761"))
                lstSuitName.Items.Add(New ListItem("43: Fethertin Suit", "762"))
                lstSuitName.Items.Add(New ListItem("45: Cruiser Suit", "763"))
                lstSuitName.Items.Add(New ListItem("50: Rorend Suit", "764"))
                lstSuitName.Items.Add(New ListItem("53: Redble Suit", "765"))
                lstSuitName.Items.Add(New ListItem("60: Rebron Suit", "766"))
                lstSuitName.Items.Add(New ListItem("60: Touflak Suit", "767"))
                lstSuitName.Items.Add(New ListItem("60: Silven Suit", "768"))

                lstGauntName.Items.Add(New ListItem("15: Slepint Gauntlet", "769"))
                lstGauntName.Items.Add(New ListItem("15: Syner Gauntlet", "770"))
                lstGauntName.Items.Add(New ListItem("24: Vilet Gauntlet", "771"))
                lstGauntName.Items.Add(New ListItem("30: Layered Gauntlet", "772"))
                lstGauntName.Items.Add(New ListItem("33: Phrinde Gauntlet", "773"))
                lstGauntName.Items.Add(New ListItem("43: Fethertin Gauntlet", "774"))
                lstGauntName.Items.Add(New ListItem("45: Cruiser Gauntlet", "775"))
                lstGauntName.Items.Add(New ListItem("50: Rorend Gauntlet", "776"))
                lstGauntName.Items.Add(New ListItem("53: Redble Gauntlet", "777"))
                lstGauntName.Items.Add(New ListItem("60: Rebron Gauntlet", "778"))
                lstGauntName.Items.Add(New ListItem("60: Touflak Gauntlet", "779"))
                lstGauntName.Items.Add(New ListItem("60: Silven Gauntlet", "780"))

                lstBootName.Items.Add(New ListItem("15: Slepint Boots", "781"))
                lstBootName.Items.Add(New ListItem("15: Syner Boots", "782"))
                lstBootName.Items.Add(New ListItem("24: Vilet Boots", "783"))
                lstBootName.Items.Add(New ListItem("30: Layered Boots", "784"))
                lstBootName.Items.Add(New ListItem("33: Phrinde Boots", "785"))
                lstBootName.Items.Add(New ListItem("43: Fethertin Boots", "786"))
                lstBootName.Items.Add(New ListItem("45: Cruiser Boots", "787"))
                lstBootName.Items.Add(New ListItem("50: Rorend Boots", "788"))
                lstBootName.Items.Add(New ListItem("53: Redble Boots", "789"))
                lstBootName.Items.Add(New ListItem("60: Rebron Boots", "790"))
                lstBootName.Items.Add(New ListItem("60: Touflak Boots", "791"))
                lstBootName.Items.Add(New ListItem("60: Silven Boots", "792"))
            End If

            ' Within each armor set the four slots are numbered in runs. Darkbin is 793 for the
            ' helmet, 803 for the suit, 813 for the gauntlet and 823 for the boots, so the same
            ' piece in the next slot is ten values higher. In the 12-item first-tier sets the step
            ' is twelve, for example Petal helmet 601 and suit 613.
            If blnBlade = True Then
                lstHelmName.Items.Add(New ListItem("59: Darkbin Helmet", "793"))
                lstHelmName.Items.Add(New ListItem("71: Nipedot Helmet", "794"))
                lstHelmName.Items.Add(New ListItem("75: Einy Helmet", "795"))
                lstHelmName.Items.Add(New ListItem("83: Saremender Helmet", "796"))
                lstHelmName.Items.Add(New ListItem("90: Dayst Helmet", "797"))
                lstHelmName.Items.Add(New ListItem("95: Huedom Helmet", "798"))
                lstHelmName.Items.Add(New ListItem("105: Hanes Helmet", "799"))
                lstHelmName.Items.Add(New ListItem("105: Blain Helmet", "800"))
                lstHelmName.Items.Add(New ListItem("107: Labon Helmet", "801"))
                lstHelmName.Items.Add(New ListItem("120: Noctis Helmet", "802"))

                ' A male Blade's suit list holds 1 + 5 + 12 = 18 entries before these. Darkbin
                ' Suit is therefore index 18, and Noctis Suit, 812, is index 27, the last.
                lstSuitName.Items.Add(New ListItem("59: Darkbin Suit", "803"))
                lstSuitName.Items.Add(New ListItem("71: Nipedot Suit", "804"))
                lstSuitName.Items.Add(New ListItem("75: Einy Suit", "805"))
                lstSuitName.Items.Add(New ListItem("83: Saremender Suit", "806"))
                lstSuitName.Items.Add(New ListItem("90: Dayst Suit", "807"))
                lstSuitName.Items.Add(New ListItem("95: Huedom Suit", "808"))
                lstSuitName.Items.Add(New ListItem("105: Hanes Suit", "809"))
                lstSuitName.Items.Add(New ListItem("105: Blain Suit", "810"))
                lstSuitName.Items.Add(New ListItem("107: Labon Suit", "811"))
                lstSuitName.Items.Add(New ListItem("120: Noctis Suit", "812"))

                lstGauntName.Items.Add(New ListItem("59: Darkbin Gauntlet", "813"))
                lstGauntName.Items.Add(New ListItem("71: Nipedot Gauntlet", "814"))
                lstGauntName.Items.Add(New ListItem("75: Einy Gauntlet", "815"))
                lstGauntName.Items.Add(New ListItem("83: Saremender Gauntlet", "816"))
                lstGauntName.Items.Add(New ListItem("90: Dayst Gauntlet", "817"))
                lstGauntName.Items.Add(New ListItem("95: Huedom Gauntlet", "818"))
                lstGauntName.Items.Add(New ListItem("105: Hanes Gauntlet", "819"))
                lstGauntName.Items.Add(New ListItem("105: Blain Gauntlet", "820"))
                lstGauntName.Items.Add(New ListItem("107: Labon Gauntlet", "821"))
                lstGauntName.Items.Add(New ListItem("120: Noctis Gauntlets", "822"))

                lstBootName.Items.Add(New ListItem("59: Darkbin Boots", "823"))
                lstBootName.Items.Add(New ListItem("71: Nipedot Boots", "824"))
                lstBootName.Items.Add(New ListItem("75: Einy Boots", "825"))
                lstBootName.Items.Add(New ListItem("83: Saremender Boots", "826"))
                lstBootName.Items.Add(New ListItem("90: Dayst Boots", "827"))
                lstBootName.Items.Add(New ListItem("95: Huedom Boots", "828"))
                lstBootName.Items.Add(New ListItem("105: Hanes Boots", "829"))
                lstBootName.Items.Add(New ListItem("105: Blain Boots", "830"))
                lstBootName.Items.Add(New ListItem("107: Labon Boots", "831"))
                lstBootName.Items.Add(New ListItem("120: Noctis Boots", "832"))
            End If

            If blnKnight = True Then
                ' Each second-tier set spans 40 values, so its helmet start is 793 plus 40 times
                ' its place among the eight sets: Knight 833, Elementor 873, Psykeeper 913, and so
                ' on up to Jester at 1073.
                lstHelmName.Items.Add(New ListItem("59: Keimay Helmet", "833"))
                lstHelmName.Items.Add(New ListItem("71: Rukips Helmet", "834"))
                lstHelmName.Items.Add(New ListItem("75: Warpon Helmet", "835"))
                lstHelmName.Items.Add(New ListItem("83: Godchent Helmet", "836"))
                lstHelmName.Items.Add(New ListItem("90: Wees Helmet", "837"))
                lstHelmName.Items.Add(New ListItem("95: Revantu Helmet", "838"))
                lstHelmName.Items.Add(New ListItem("105: Ectro Helmet", "839"))
                lstHelmName.Items.Add(New ListItem("105: Knighert Helmet", "840"))
                lstHelmName.Items.Add(New ListItem("107: Gricky Helmet", "841"))
                lstHelmName.Items.Add(New ListItem("120: Cruentus Helmet", "842"))

                ' For a male Knight, Keimay Suit lands at index 18, after the blank, the five base
                ' suits and the twelve Mercenary suits.
                lstSuitName.Items.Add(New ListItem("59: Keimay Suit", "843"))
                lstSuitName.Items.Add(New ListItem("71: Rukips Suit", "844"))
                lstSuitName.Items.Add(New ListItem("75: Warpon Suit", "845"))
                lstSuitName.Items.Add(New ListItem("83: Godchent Suit", "846"))
                lstSuitName.Items.Add(New ListItem("90: Wees Suit", "847"))
                lstSuitName.Items.Add(New ListItem("95: Revantu Suit", "848"))
                lstSuitName.Items.Add(New ListItem("105: Ectro Suit", "849"))
                lstSuitName.Items.Add(New ListItem("105: Knighert Suit", "850"))
                lstSuitName.Items.Add(New ListItem("107: Gricky Suit", "851"))
                lstSuitName.Items.Add(New ListItem("120: Cruentus Suit", "852"))

                lstGauntName.Items.Add(New ListItem("59: Keimay Gauntlet", "853"))
                lstGauntName.Items.Add(New ListItem("71: Rukips Gauntlet", "854"))
                lstGauntName.Items.Add(New ListItem("75: Warpon Gauntlet", "855"))
                lstGauntName.Items.Add(New ListItem("83: Godchent Gauntlet", "856"))
                lstGauntName.Items.Add(New ListItem("90: Wees Gauntlet", "857"))
                lstGauntName.Items.Add(New ListItem("95: Revantu Gauntlet", "858"))
                lstGauntName.Items.Add(New ListItem("105: Ectro Gauntlet", "859"))
                lstGauntName.Items.Add(New ListItem("105: Knighert Gauntlet", "860"))
                lstGauntName.Items.Add(New ListItem("107: Gricky Gauntlet", "861"))
                lstGauntName.Items.Add(New ListItem("120: Cruentus Gauntlets", "862"))

                lstBootName.Items.Add(New ListItem("59: Keimay Boots", "863"))
                lstBootName.Items.Add(New ListItem("71: Rukips Boots", "864"))
                lstBootName.Items.Add(New ListItem("75: Warpon Boots", "865"))
                lstBootName.Items.Add(New ListItem("83: Godchent Boots", "866"))
                lstBootName.Items.Add(New ListItem("90: Wees Boots", "867"))
                lstBootName.Items.Add(New ListItem("95: Revantu Boots", "868"))
                lstBootName.Items.Add(New ListItem("105: Ectro Boots", "869"))
                lstBootName.Items.Add(New ListItem("105: Knighert Boots", "870"))
                lstBootName.Items.Add(New ListItem("107: Gricky Boots", "871"))
                lstBootName.Items.Add(New ListItem("120: Cruentus Boots", "872"))
            End If

            If blnElementor = True Then
                ' Uon Helmet, 873, takes index 17 in a male Elementor's list. That is the same
                ' index Keimay Helmet holds for a Knight and Darkbin Helmet for a Blade.
                lstHelmName.Items.Add(New ListItem("59: Uon Helmet", "873"))
                lstHelmName.Items.Add(New ListItem("71: Shurib Helmet", "874"))
                lstHelmName.Items.Add(New ListItem("75: Myuran Helmet", "875"))
                lstHelmName.Items.Add(New ListItem("83: Rhan Helmet", "876"))
                lstHelmName.Items.Add(New ListItem("90: Elder Helmet", "877"))
                lstHelmName.Items.Add(New ListItem("95: Hyusein Helmet", "878"))
                lstHelmName.Items.Add(New ListItem("105: Shabel Helmet", "879"))
                lstHelmName.Items.Add(New ListItem("105: Ellis Helmet", "880"))
                lstHelmName.Items.Add(New ListItem("107: Phaharn Helmet", "881"))
                lstHelmName.Items.Add(New ListItem("120: Nanemvis Helmet", "882"))

                lstSuitName.Items.Add(New ListItem("59: Uon Suit", "883"))
                lstSuitName.Items.Add(New ListItem("71: Shurib Suit", "884"))
                lstSuitName.Items.Add(New ListItem("75: Myuran Suit", "885"))
                lstSuitName.Items.Add(New ListItem("83: Rhan Suit", "886"))
                lstSuitName.Items.Add(New ListItem("90: Elder Suit", "887"))
                lstSuitName.Items.Add(New ListItem("95: Hyusein Suit", "888"))
                lstSuitName.Items.Add(New ListItem("105: Shabel Suit", "889"))
                lstSuitName.Items.Add(New ListItem("105: Ellist Suit", "890"))
                lstSuitName.Items.Add(New ListItem("107: Phaharn Suit", "891"))
                lstSuitName.Items.Add(New ListItem("120: Nanemvis Suit", "892"))

                lstGauntName.Items.Add(New ListItem("59: Uon Gauntlet", "893"))
                lstGauntName.Items.Add(New ListItem("71: Shurib Gauntlet", "894"))
                lstGauntName.Items.Add(New ListItem("75: Myuran Gauntlet", "895"))
                lstGauntName.Items.Add(New ListItem("83: Rhan Gauntlet", "896"))
                lstGauntName.Items.Add(New ListItem("90: Elder Gauntlet", "897"))
                lstGauntName.Items.Add(New ListItem("95: Hyusein Gauntlet", "898"))
                lstGauntName.Items.Add(New ListItem("105: Shabel Gauntlet", "899"))
                lstGauntName.Items.Add(New ListItem("105: Ellis Gauntlet", "900"))
                lstGauntName.Items.Add(New ListItem("107: Phaharn Gauntlet", "901"))
                lstGauntName.Items.Add(New ListItem("120: Nanemvis Gauntlets", "902"))

                lstBootName.Items.Add(New ListItem("59: Uon Boots", "903"))
                lstBootName.Items.Add(New ListItem("71: Shurib Boots", "904"))
                lstBootName.Items.Add(New ListItem("75: Myuran Boots", "905"))
                lstBootName.Items.Add(New ListItem("83: Rhan Boots", "906"))
                lstBootName.Items.Add(New ListItem("90: Elder Boots", "907"))
                lstBootName.Items.Add(New ListItem("95: Hyusein Boots", "908"))
                lstBootName.Items.Add(New ListItem("105: Shabel Boots", "909"))
                lstBootName.Items.Add(New ListItem("105: Ellis Boots", "910"))
                lstBootName.Items.Add(New ListItem("107: Phaharn Boots", "911"))
                lstBootName.Items.Add(New ListItem("120: Nanemvis Boots", "912"))
            End If

            If blnPsykeeper = True Then
                ' The Psykeeper set follows the Magician set in the list. For a male Psykeeper,
                ' indices 5 to 16 hold the Seer to Maclir helmets, and indices 17 to 26 hold
                ' these, 913 to 922.
                lstHelmName.Items.Add(New ListItem("59: Rendaic Helmet", "913"))
                lstHelmName.Items.Add(New ListItem("71: Khin Helmet", "914"))
                lstHelmName.Items.Add(New ListItem("75: Ropang Helmet", "915"))
                lstHelmName.Items.Add(New ListItem("83: Skypoon Helmet", "916"))
                lstHelmName.Items.Add(New ListItem("90: Geniun Helmet", "917"))
                lstHelmName.Items.Add(New ListItem("95: Kaharn Helmet", "918"))
                lstHelmName.Items.Add(New ListItem("105: Mekatro Helmet", "919"))
                lstHelmName.Items.Add(New ListItem("105: Psykon Helmet", "920"))
                lstHelmName.Items.Add(New ListItem("107: Hellieng Helmet", "921"))
                lstHelmName.Items.Add(New ListItem("120: Twilight Helmet", "922"))

                lstSuitName.Items.Add(New ListItem("59: Rendaic Suit", "923"))
                lstSuitName.Items.Add(New ListItem("71: Khin Suit", "924"))
                lstSuitName.Items.Add(New ListItem("75: Ropang Suit", "925"))
                lstSuitName.Items.Add(New ListItem("83: Skypoon Suit", "926"))
                lstSuitName.Items.Add(New ListItem("90: Geniun Suit", "927"))
                lstSuitName.Items.Add(New ListItem("95: Kaharn Suit", "928"))
                lstSuitName.Items.Add(New ListItem("105: Mekatro Suit", "929"))
                lstSuitName.Items.Add(New ListItem("105: Psykon Suit", "930"))
                lstSuitName.Items.Add(New ListItem("107: Hellieng Suit", "931"))
                lstSuitName.Items.Add(New ListItem("120: Twilight Suit", "932"))

                lstGauntName.Items.Add(New ListItem("59: Rendaic Gauntlet", "933"))
                lstGauntName.Items.Add(New ListItem("71: Khin Gauntlet", "934"))
                lstGauntName.Items.Add(New ListItem("75: Ropang Gauntlet", "935"))
                lstGauntName.Items.Add(New ListItem("83: Skypoon Gauntlet", "936"))
                lstGauntName.Items.Add(New ListItem("90: Geniun Gauntlet", "937"))
                lstGauntName.Items.Add(New ListItem("95: Kaharn Gauntlet", "938"))
                lstGauntName.Items.Add(New ListItem("105: Mekatro Gauntlet", "939"))
                lstGauntName.Items.Add(New ListItem("105: Psykon Gauntlet", "940"))
                lstGauntName.Items.Add(New ListItem("107: Hellieng Gauntlet", "941"))
                lstGauntName.Items.Add(New ListItem("120: Twilight Gauntlets", "942"))

                lstBootName.Items.Add(New ListItem("59: Rendaic Boots", "943"))
                lstBootName.Items.Add(New ListItem("71: Khin Boots", "944"))
                lstBootName.Items.Add(New ListItem("75: Ropang Boots", "945"))
                lstBootName.Items.Add(New ListItem("83: Skypoon Boots", "946"))
                lstBootName.Items.Add(New ListItem("90: Geniun Boots", "947"))
                lstBootName.Items.Add(New ListItem("95: Kaharn Boots", "948"))
                lstBootName.Items.Add(New ListItem("105: Mekatro Boots", "949"))
                lstBootName.Items.Add(New ListItem("105: Psykon Boots", "950"))
                lstBootName.Items.Add(New ListItem("107: Hellieng Boots", "951"))
                lstBootName.Items.Add(New ListItem("120: Twilight Boots", "952"))
            End If
            If blnRingmaster = True Then
                ' The Ringmaster set, 953 to 992, follows the Assist set, so Mectic Helmet is
                ' index 17, after the Sardine to Dian helmets.
                lstHelmName.Items.Add(New ListItem("59: Mectic Helmet", "953"))
                lstHelmName.Items.Add(New ListItem("71: Havey Helmet", "954"))
                lstHelmName.Items.Add(New ListItem("75: Pact Helmet", "955"))
                lstHelmName.Items.Add(New ListItem("83: Ferraol Helmet", "956"))
                lstHelmName.Items.Add(New ListItem("90: Shupon Helmet", "957"))
                lstHelmName.Items.Add(New ListItem("95: Lordyin Helmet", "958"))
                lstHelmName.Items.Add(New ListItem("105: Navil Helmet", "959"))
                lstHelmName.Items.Add(New ListItem("105: Rimyth Helmet", "960"))
                lstHelmName.Items.Add(New ListItem("107: Venopy Helmet", "961"))
                lstHelmName.Items.Add(New ListItem("120: Revenio Helmet", "962"))

                lstSuitName.Items.Add(New ListItem("59: Mectic Suit", "963"))
                lstSuitName.Items.Add(New ListItem("71: Havey Suit", "964"))
                lstSuitName.Items.Add(New ListItem("75: Pact Suit", "965"))
                lstSuitName.Items.Add(New ListItem("83: Ferraol Suit", "966"))
                lstSuitName.Items.Add(New ListItem("90: Shupon Suit", "967"))
                lstSuitName.Items.Add(New ListItem("95: Lordyin Suit", "968"))
                lstSuitName.Items.Add(New ListItem("105: Navil Suit", "969"))
                lstSuitName.Items.Add(New ListItem("105: Rimyth Suit", "970"))
                lstSuitName.Items.Add(New ListItem("107: Venopy Suit", "971"))
                lstSuitName.Items.Add(New ListItem("120: Revenio Suit", "972"))

                lstGauntName.Items.Add(New ListItem("59: Mectic Gauntlet", "973"))
                lstGauntName.Items.Add(New ListItem("71: Havey Gauntlet", "974"))
                lstGauntName.Items.Add(New ListItem("75: Pact Gauntlet", "975"))
                lstGauntName.Items.Add(New ListItem("83: Ferraol Gauntlet", "976"))
                lstGauntName.Items.Add(New ListItem("90: Shupon Gauntlet", "977"))
                lstGauntName.Items.Add(New ListItem("95: Lordyin Gauntlet", "978"))
                lstGauntName.Items.Add(New ListItem("105: Navil Gauntlet", "979"))
                lstGauntName.Items.Add(New ListItem("105: Rimyth Gauntlet", "980"))
                lstGauntName.Items.Add(New ListItem("107: Venopy Gauntlet", "981"))
                lstGauntName.Items.Add(New ListItem("120: Revenio Gauntlets", "982"))

                lstBootName.Items.Add(New ListItem("59: Mectic Boots", "983"))
                lstBootName.Items.Add(New ListItem("71: Havey Boots", "984"))
                lstBootName.Items.Add(New ListItem("75: Pact Boots", "985"))
                lstBootName.Items.Add(New ListItem("83: Ferraol Boots", "986"))
                lstBootName.Items.Add(New ListItem("90: Shupon Boots", "987"))
                lstBootName.Items.Add(New ListItem("95: Lordyin Boots", "988"))
                lstBootName.Items.Add(New ListItem("105: Navil Boots", "989"))
                lstBootName.Items.Add(New ListItem("105: Rimyth Boots", "990"))
                lstBootName.Items.Add(New ListItem("107: Venopy Boots", "991"))
                lstBootName.Items.Add(New ListItem("120: Revenio Boots", "992"))
            End If

            If blnBillposter = True Then
                ' The Billposter set runs from 993 to 1032 and also follows the Assist set. Oriene
                ' Helmet is index 17, the same index Mectic Helmet holds for a Ringmaster.
                lstHelmName.Items.Add(New ListItem("59: Oriene Helmet", "993"))
                lstHelmName.Items.Add(New ListItem("71: Phasleb Helmet", "994"))
                lstHelmName.Items.Add(New ListItem("75: Alext Helmet", "995"))
                lstHelmName.Items.Add(New ListItem("83: Cupo Helmet", "996"))
                lstHelmName.Items.Add(New ListItem("90: Akent Helmet", "997"))
                lstHelmName.Items.Add(New ListItem("95: Snaic Helmet", "998"))
                lstHelmName.Items.Add(New ListItem("105: Rody Helmet", "999"))
                lstHelmName.Items.Add(New ListItem("105: Billst Helmet", "1000"))
                lstHelmName.Items.Add(New ListItem("107: Hanei Helmet", "1001"))
                lstHelmName.Items.Add(New ListItem("120: Grim Helmet", "1002"))


                lstSuitName.Items.Add(New ListItem("59: Oriene Suit", "1003"))
                lstSuitName.Items.Add(New ListItem("71: Phasleb Suit", "1004"))
                lstSuitName.Items.Add(New ListItem("75: Alext Suit", "1005"))
                lstSuitName.Items.Add(New ListItem("83: Cupo Suit", "1006"))
                lstSuitName.Items.Add(New ListItem("90: Akent Suit", "1007"))
                lstSuitName.Items.Add(New ListItem("95: Snaic Suit", "1008"))
                lstSuitName.Items.Add(New ListItem("105: Rody Suit", "1009"))
                lstSuitName.Items.Add(New ListItem("105: Billst Suit", "1010"))
                lstSuitName.Items.Add(New ListItem("107: Hanei Suit", "1011"))
                lstSuitName.Items.Add(New ListItem("120: Grim Suit", "1012"))

                lstGauntName.Items.Add(New ListItem("59: Oriene Gauntlet", "1013"))
                lstGauntName.Items.Add(New ListItem("71: Phasleb Gauntlet", "1014"))
                lstGauntName.Items.Add(New ListItem("75: Alext Gauntlet", "1015"))
                lstGauntName.Items.Add(New ListItem("83: Cupo Gauntlet", "1016"))
                lstGauntName.Items.Add(New ListItem("90: Akent Gauntlet", "1017"))
                lstGauntName.Items.Add(New ListItem("95: Snaic Gauntlet", "1018"))
                lstGauntName.Items.Add(New ListItem("105: Rody Gauntlet", "1019"))
                lstGauntName.Items.Add(New ListItem("105: Billst Gauntlet", "1020"))
                lstGauntName.Items.Add(New ListItem("107: Hanei Gauntlet", "1021"))
                lstGauntName.Items.Add(New ListItem("120: Grim Gauntlets", "1022"))

                lstBootName.Items.Add(New ListItem("59: Oriene Boots", "1023"))
                lstBootName.Items.Add(New ListItem("71: Phasleb Boots", "1024"))
                lstBootName.Items.Add(New ListItem("75: Alext Boots", "1025"))
                lstBootName.Items.Add(New ListItem("83: Cupo Boots", "1026"))
                lstBootName.Items.Add(New ListItem("90: Akent Boots", "1027"))
                lstBootName.Items.Add(New ListItem("95: Snaic Boots", "1028"))
                lstBootName.Items.Add(New ListItem("105: Rody Boots", "1029"))
                lstBootName.Items.Add(New ListItem("105: Billst Boots", "1030"))
                lstBootName.Items.Add(New ListItem("107: Hanei Boots", "1031"))
                lstBootName.Items.Add(New ListItem("120: Grim Boots", "1032"))
            End If

            If blnRanger = True Then
                ' The Ranger set, 1033 to 1072, follows the Acrobat set, so Grantus Helmet is
                ' index 17.
                lstHelmName.Items.Add(New ListItem("59: Grantus Helmet", "1033"))
                lstHelmName.Items.Add(New ListItem("71: Geiler Helmet", "1034"))
                lstHelmName.Items.Add(New ListItem("75: Oska Helmet", "1035"))
                lstHelmName.Items.Add(New ListItem("83: Ruisil Helmet", "1036"))
                lstHelmName.Items.Add(New ListItem("90: Asren Helmet", "1037"))
                lstHelmName.Items.Add(New ListItem("95: Mithril Helmet", "1038"))
                lstHelmName.Items.Add(New ListItem("105: Tyrent Helmet", "1039"))
                lstHelmName.Items.Add(New ListItem("105: Ranerz Helmet", "1040"))
                lstHelmName.Items.Add(New ListItem("107: Branto Helmet", "1041"))
                lstHelmName.Items.Add(New ListItem("120: Acer Helmet", "1042"))

                lstSuitName.Items.Add(New ListItem("59: Grantus Suit", "1043"))
                lstSuitName.Items.Add(New ListItem("71: Geiler Suit", "1044"))
                lstSuitName.Items.Add(New ListItem("75: Oska Suit", "1045"))
                lstSuitName.Items.Add(New ListItem("83: Ruisil Suit", "1046"))
                lstSuitName.Items.Add(New ListItem("90: Asren Suit", "1047"))
                lstSuitName.Items.Add(New ListItem("95: Mithril Suit", "1048"))
                lstSuitName.Items.Add(New ListItem("105: Tyrent Suit", "1049"))
                lstSuitName.Items.Add(New ListItem("105: Ranerz Suit", "1050"))
                lstSuitName.Items.Add(New ListItem("107: Branto Suit", "1051"))
                lstSuitName.Items.Add(New ListItem("120: Acer Suit", "1052"))

                lstGauntName.Items.Add(New ListItem("59: Grantus Gauntlet", "1053"))
                lstGauntName.Items.Add(New ListItem("71: Geiler Gauntlet", "1054"))
                lstGauntName.Items.Add(New ListItem("75: Oska Gauntlet", "1055"))
                lstGauntName.Items.Add(New ListItem("83: Ruisil Gauntlet", "1056"))
                lstGauntName.Items.Add(New ListItem("90: Asren Gauntlet", "1057"))
                lstGauntName.Items.Add(New ListItem("95: Mithril Gauntlet", "1058"))
                lstGauntName.Items.Add(New ListItem("105: Tyrent Gauntlet", "1059"))
                lstGauntName.Items.Add(New ListItem("105: Ranerz Gauntlet", "1060"))
                lstGauntName.Items.Add(New ListItem("107: Branto Gauntlet", "1061"))
                lstGauntName.Items.Add(New ListItem("120: Acer Gauntlets", "1062"))

                lstBootName.Items.Add(New ListItem("59: Grantus Boots", "1063"))
                lstBootName.Items.Add(New ListItem("71: Geiler Boots", "1064"))
                lstBootName.Items.Add(New ListItem("75: Oska Boots", "1065"))
                lstBootName.Items.Add(New ListItem("83: Ruisil Boots", "1066"))
                lstBootName.Items.Add(New ListItem("90: Asren Boots", "1067"))
                lstBootName.Items.Add(New ListItem("95: Mithril Boots", "1068"))
                lstBootName.Items.Add(New ListItem("105: Tyrent Boots", "1069"))
                lstBootName.Items.Add(New ListItem("105: Ranerz Boots", "1070"))
                lstBootName.Items.Add(New ListItem("107: Branto Boots", "1071"))
                lstBootName.Items.Add(New ListItem("120: Acer Boots", "1072"))
            End If

            If blnJester = True Then
                ' The Jester set, 1073 to 1112, is the last male block. Velox Boots, 1112, is the
                ' highest male value, and every female armor value lies above it.
                lstHelmName.Items.Add(New ListItem("59: Henen Helmet", "1073"))
                lstHelmName.Items.Add(New ListItem("71: Rokai Helmet", "1074"))
                lstHelmName.Items.Add(New ListItem("75: Katria Helmet", "1075"))
                lstHelmName.Items.Add(New ListItem("83: Spacon Helmet", "1076"))
                lstHelmName.Items.Add(New ListItem("90: Restra Helmet", "1077"))
                lstHelmName.Items.Add(New ListItem("95: Decasron Helmet", "1078"))
                lstHelmName.Items.Add(New ListItem("105: Neis Helmet", "1079"))
                lstHelmName.Items.Add(New ListItem("105: Jesis Helmet", "1080"))
                lstHelmName.Items.Add(New ListItem("107: Claien Helmet", "1081"))
                lstHelmName.Items.Add(New ListItem("120: Velox Helmet", "1082"))

                lstSuitName.Items.Add(New ListItem("59: Henen Suit", "1083"))
                lstSuitName.Items.Add(New ListItem("71: Rokai Suit", "1084"))
                lstSuitName.Items.Add(New ListItem("75: Katria Suit", "1085"))
                lstSuitName.Items.Add(New ListItem("83: Spacon Suit", "1086"))
                lstSuitName.Items.Add(New ListItem("90: Restra Suit", "1087"))
                lstSuitName.Items.Add(New ListItem("95: Decasron Suit", "1088"))
                lstSuitName.Items.Add(New ListItem("105: Neis Suit", "1089"))
                lstSuitName.Items.Add(New ListItem("105: Jesis Suit", "1090"))
                lstSuitName.Items.Add(New ListItem("107: Claien Suit", "1091"))
                lstSuitName.Items.Add(New ListItem("120: Velox Suit", "1092"))

                lstGauntName.Items.Add(New ListItem("59: Henen Gauntlet", "1093"))
                lstGauntName.Items.Add(New ListItem("71: Rokai Gauntlet", "1094"))
                lstGauntName.Items.Add(New ListItem("75: Katria Guantlet", "1095"))
                lstGauntName.Items.Add(New ListItem("83: Spacon Gauntlet", "1096"))
                lstGauntName.Items.Add(New ListItem("90: Restra Gauntlet", "1097"))
                lstGauntName.Items.Add(New ListItem("95: Decasron Gauntlet", "1098"))
                lstGauntName.Items.Add(New ListItem("105: Neis Gauntlet", "1099"))
                lstGauntName.Items.Add(New ListItem("105: Jesis Gauntlet", "1100"))
                lstGauntName.Items.Add(New ListItem("107: Claien Gauntlet", "1101"))
                lstGauntName.Items.Add(New ListItem("120: Velox Gauntlets", "1102"))

                lstBootName.Items.Add(New ListItem("59: Henen Boots", "1103"))
                lstBootName.Items.Add(New ListItem("71: Rokai Boots", "1104"))
                lstBootName.Items.Add(New ListItem("75: Katria Boots", "1105"))
                lstBootName.Items.Add(New ListItem("83: Spacon Boots", "1106"))
                lstBootName.Items.Add(New ListItem("90: Restra Boots", "1107"))
                lstBootName.Items.Add(New ListItem("95: Decasron Boots", "1108"))
                lstBootName.Items.Add(New ListItem("105: Neis Boots", "1109"))
                lstBootName.Items.Add(New ListItem("105: Jesis Boots", "1110"))
                lstBootName.Items.Add(New ListItem("107: Claien Boots", "1111"))
                lstBootName.Items.Add(New ListItem("120: Velox Boots", "1112"))
            End If
        Else 'female
            ' Female base armor has the same counts as the male base (4, 5, 4 and 4) but its own
            ' values from 1113 on.
            lstHelmName.Items.Add(New ListItem("4: Silk Helmet", "1113"))
            ' In every female helmet list the base helmets hold indices 1 to 4, each index being
            ' the value minus 1112. Dunkan Helmet is therefore index 3 for both genders, even
            ' though it has two values.
            lstHelmName.Items.Add(New ListItem("5: Leaf Helmet", "1114"))
            ' The label matches the male Dunkan Helmet at 585, but the value differs, so a helmet
            ' chosen for one gender never matches the other.
            lstHelmName.Items.Add(New ListItem("6: Dunkan Helmet", "1115"))
            lstHelmName.Items.Add(New ListItem("9: Rose Helmet", "1116"))

            ' The female base suits, 1117 to 1121, take indices 1 to 5, so female job suits also
            ' start at index 6.
            lstSuitName.Items.Add(New ListItem("1: Cream Suit", "1117"))
            lstSuitName.Items.Add(New ListItem("4: Silk Suit", "1118"))
            lstSuitName.Items.Add(New ListItem("5: Leaf Suit", "1119"))
            lstSuitName.Items.Add(New ListItem("9: Vagrant Suit", "1120"))
            lstSuitName.Items.Add(New ListItem("9: Rose Suit", "1121"))

            ' The female base gauntlets take indices 1 to 4 (value minus 1121), and the boots
            ' below take indices 1 to 4 (value minus 1125).
            lstGauntName.Items.Add(New ListItem("1: Cream Gauntlet", "1122"))
            lstGauntName.Items.Add(New ListItem("4: Silk Gauntlet", "1123"))
            lstGauntName.Items.Add(New ListItem("5: Leaf Gauntlet", "1124"))
            lstGauntName.Items.Add(New ListItem("9: Rose Gauntlet", "1125"))

            lstBootName.Items.Add(New ListItem("1: Cream Boots", "1126"))
            lstBootName.Items.Add(New ListItem("4: Silk Boots", "1127"))
            lstBootName.Items.Add(New ListItem("5: Leaf Boots", "1128"))
            lstBootName.Items.Add(New ListItem("9: Rose Boots", "1129"))

            ' The female first-tier sets follow the male layout, with 12 items per slot and a step
            ' of twelve between slots, starting at 1130.
            If blnMercenary = True Then
                ' A female first-tier value is the male value plus 529: Petal Helmet 601 becomes
                ' Flower Helmet 1130, and Hodr Boots 648 becomes Shuema Boots 1177. The base items
                ' differ by 530 instead, because the male Superhero Cloak, 600, takes one value
                ' between the male base and the male sets.
                lstHelmName.Items.Add(New ListItem("15: Flower Helmet", "1130"))
                lstHelmName.Items.Add(New ListItem("15: Swift Helmet", "1131"))
                lstHelmName.Items.Add(New ListItem("24: Force Helmet", "1132"))
                lstHelmName.Items.Add(New ListItem("30: Cylos Helmet", "1133"))
                lstHelmName.Items.Add(New ListItem("33: Grace Helmet", "1134"))
                lstHelmName.Items.Add(New ListItem("43: Gorgeous Helmet", "1135"))
                lstHelmName.Items.Add(New ListItem("45: Stitch Helmet", "1136"))
                lstHelmName.Items.Add(New ListItem("50: Shaentra Helmet", "1137"))
                lstHelmName.Items.Add(New ListItem("53: Daisy Helmet", "1138"))
                lstHelmName.Items.Add(New ListItem("60: Rescorn Helmet", "1139"))
                lstHelmName.Items.Add(New ListItem("60: Prato Helmet", "1140"))
                lstHelmName.Items.Add(New ListItem("60: Shuema Helmet", "1141"))

                ' Flower Suit is index 6 in a female Mercenary's suit list, the same index Petal
                ' Suit holds for a male.
                lstSuitName.Items.Add(New ListItem("15: Flower Suit", "1142"))
                lstSuitName.Items.Add(New ListItem("15: Swift Suit", "1143"))
                lstSuitName.Items.Add(New ListItem("24: Force Suit", "1144"))
                lstSuitName.Items.Add(New ListItem("30: Cylos Suit", "1145"))
                lstSuitName.Items.Add(New ListItem("33: Grace Suit", "1146"))
                lstSuitName.Items.Add(New ListItem("43: Gorgeous Suit", "1147"))
                lstSuitName.Items.Add(New ListItem("45: Stitch Suit", "1148"))
                lstSuitName.Items.Add(New ListItem("50: Shaentra Suit", "1149"))
                lstSuitName.Items.Add(New ListItem("53: Daisy Suit", "1150"))
                lstSuitName.Items.Add(New ListItem("60: Rescorn Suit", "1151"))
                lstSuitName.Items.Add(New ListItem("60: Prato Suit", "1152"))
                lstSuitName.Items.Add(New ListItem("60: Shuema Suit", "1153"))

                lstGauntName.Items.Add(New ListItem("15: Flower Gauntlet", "1154"))
                lstGauntName.Items.Add(New ListItem("15: Swift Gauntlet", "1155"))
                lstGauntName.Items.Add(New ListItem("24: Force Gauntlet", "1156"))
                lstGauntName.Items.Add(New ListItem("30: Cylos Gauntlet", "1157"))
                lstGauntName.Items.Add(New ListItem("33: Grace Gauntlet", "1158"))
                lstGauntName.Items.Add(New ListItem("43: Gorgeous Gauntlet", "1159"))
                lstGauntName.Items.Add(New ListItem("45: Stitch Gauntlet", "1160"))
                lstGauntName.Items.Add(New ListItem("50: Shaentra Gauntlet", "1161"))
                lstGauntName.Items.Add(New ListItem("53: Daisy Gauntlet", "1162"))
                lstGauntName.Items.Add(New ListItem("60: Rescorn Gauntlet", "1163"))
                lstGauntName.Items.Add(New ListItem("60: Prato Gauntlet", "1164"))
                lstGauntName.Items.Add(New ListItem("60: Shuema Gauntlet", "1165"))

                lstBootName.Items.Add(New ListItem("15: Flower Boots", "1166"))
                lstBootName.Items.Add(New ListItem("15: Swift Boots", "1167"))
                lstBootName.Items.Add(New ListItem("24: Force Boots", "1168"))
                lstBootName.Items.Add(New ListItem("30: Cylos Boots", "1169"))
                lstBootName.Items.Add(New ListItem("33: Grace Boots", "1170"))
                lstBootName.Items.Add(New ListItem("43: Gorgeous Boots", "1171"))
                lstBootName.Items.Add(New ListItem("45: Stitch Boots", "1172"))
                lstBootName.Items.Add(New ListItem("50: Shaentra Boots", "1173"))
                lstBootName.Items.Add(New ListItem("53: Daisy Boots", "1174"))
                lstBootName.Items.Add(New ListItem("60: Rescorn Boots", "1175"))
                lstBootName.Items.Add(New ListItem("60: Prato Boots", "1176"))
                lstBootName.Items.Add(New ListItem("60: Shuema Boots", "1177"))
            End If

            If blnMagician = True Then
                ' The same offset of 529 holds here: male Seer Helmet is 649 and female Niz Helmet
                ' is 1178.
                lstHelmName.Items.Add(New ListItem("15: Niz Helmet", "1178"))
                lstHelmName.Items.Add(New ListItem("15: Lux Helmet", "1179"))
                lstHelmName.Items.Add(New ListItem("24: Jay Helmet", "1180"))
                lstHelmName.Items.Add(New ListItem("30: Merr Helmet", "1181"))
                lstHelmName.Items.Add(New ListItem("33: Marble Helmet", "1182"))
                lstHelmName.Items.Add(New ListItem("43: Mistic Helmet", "1183"))
                lstHelmName.Items.Add(New ListItem("45: Misty Helmet", "1184"))
                lstHelmName.Items.Add(New ListItem("50: Seidel Helmet", "1185"))
                lstHelmName.Items.Add(New ListItem("53: Moonshine Helmet", "1186"))
                lstHelmName.Items.Add(New ListItem("60: Anoos Helmet", "1187"))
                lstHelmName.Items.Add(New ListItem("60: Bluemoon Helmet", "1188"))
                lstHelmName.Items.Add(New ListItem("60: Idunn Helmet", "1189"))

                lstSuitName.Items.Add(New ListItem("15: Niz Suit", "1190"))
                lstSuitName.Items.Add(New ListItem("15: Lux Suit", "1191"))
                lstSuitName.Items.Add(New ListItem("24: Jay Suit", "1192"))
                lstSuitName.Items.Add(New ListItem("30: Merr Suit", "1193"))
                lstSuitName.Items.Add(New ListItem("33: Marble Suit", "1194"))
                lstSuitName.Items.Add(New ListItem("43: Mistic Suit", "1195"))
                lstSuitName.Items.Add(New ListItem("45: Misty Suit", "1196"))
                lstSuitName.Items.Add(New ListItem("50: Seidel Suit", "1197"))
                lstSuitName.Items.Add(New ListItem("53: Moonshine Suit", "1198"))
                lstSuitName.Items.Add(New ListItem("60: Anoos Suit", "1199"))
                lstSuitName.Items.Add(New ListItem("60: Bluemoon Suit", "1200"))
                lstSuitName.Items.Add(New ListItem("60: Idunn Suit", "1201"))

                lstGauntName.Items.Add(New ListItem("15: Niz Gauntlet", "1202"))
                lstGauntName.Items.Add(New ListItem("15: Lux Gauntlet", "1203"))
                lstGauntName.Items.Add(New ListItem("24: Jay Gauntlet", "1204"))
                lstGauntName.Items.Add(New ListItem("30: Merr Gauntlet", "1205"))
                lstGauntName.Items.Add(New ListItem("33: Marble Gauntlet", "1206"))
                lstGauntName.Items.Add(New ListItem("43: Mistic Gauntlet", "1207"))
                lstGauntName.Items.Add(New ListItem("45: Misty Gauntlet", "1208"))
                lstGauntName.Items.Add(New ListItem("50: Seidel Gauntlet", "1209"))
                lstGauntName.Items.Add(New ListItem("53: Moonshine Gauntlet", "1210"))
                lstGauntName.Items.Add(New ListItem("60: Anoos Gauntlet", "1211"))
                lstGauntName.Items.Add(New ListItem("60: Bluemoon Gauntlet", "1212"))
                lstGauntName.Items.Add(New ListItem("60: Idunn Gauntlet", "1213"))

                lstBootName.Items.Add(New ListItem("15: Niz Boots", "1214"))
                lstBootName.Items.Add(New ListItem("15: Lux Boots", "1215"))
                lstBootName.Items.Add(New ListItem("24: Jay Boots", "1216"))
                lstBootName.Items.Add(New ListItem("30: Merr Boots", "1217"))
                lstBootName.Items.Add(New ListItem("33: Marble Boots", "1218"))
                lstBootName.Items.Add(New ListItem("43: Mistic Boots", "1219"))
                lstBootName.Items.Add(New ListItem("45: Misty Boots", "1220"))
                lstBootName.Items.Add(New ListItem("50: Seidel Boots", "1221"))
                lstBootName.Items.Add(New ListItem("53: Moonshine Boots", "1222"))
                lstBootName.Items.Add(New ListItem("60: Anoos Boots", "1223"))
                lstBootName.Items.Add(New ListItem("60: Bluemoon Boots", "1224"))
                lstBootName.Items.Add(New ListItem("60: Idunn Boots", "1225"))
            End If

            If blnAssist = True Then
                ' The offset is 529 again: male Sardine Helmet is 697 and female Curus Helmet is
                ' 1226.
                lstHelmName.Items.Add(New ListItem("15: Curus Helmet", "1226"))
                lstHelmName.Items.Add(New ListItem("15: Floral Helmet", "1227"))
                lstHelmName.Items.Add(New ListItem("24: Iris Helmet", "1228"))
                lstHelmName.Items.Add(New ListItem("30: Sayram Helmet", "1229"))
                lstHelmName.Items.Add(New ListItem("33: Aster Helmet", "1230"))
                lstHelmName.Items.Add(New ListItem("43: Lily Helmet", "1231"))
                lstHelmName.Items.Add(New ListItem("45: Flury Helmet", "1232"))
                lstHelmName.Items.Add(New ListItem("50: Yuandain Helmet", "1233"))
                lstHelmName.Items.Add(New ListItem("53: Lavanda Helmet", "1234"))
                lstHelmName.Items.Add(New ListItem("60: Shuran Helmet", "1235"))
                lstHelmName.Items.Add(New ListItem("60: Sigel Helmet", "1236"))
                lstHelmName.Items.Add(New ListItem("60: Vin Helmet", "1237"))


                lstSuitName.Items.Add(New ListItem("15: Curus Suit", "1238"))
                lstSuitName.Items.Add(New ListItem("15: Floral Suit", "1239"))
                lstSuitName.Items.Add(New ListItem("24: Iris Suit", "1240"))
                lstSuitName.Items.Add(New ListItem("30: Sayram Suit", "1241"))
                lstSuitName.Items.Add(New ListItem("33: Aster Suit", "1242"))
                lstSuitName.Items.Add(New ListItem("43: Lily Suit", "1243"))
                lstSuitName.Items.Add(New ListItem("45: Flury Suit", "1244"))
                lstSuitName.Items.Add(New ListItem("50: Yuandain Suit", "1245"))
                lstSuitName.Items.Add(New ListItem("53: Lavanda Suit", "1246"))
                lstSuitName.Items.Add(New ListItem("60: Shuran Suit", "1247"))
                lstSuitName.Items.Add(New ListItem("60: Sigel Suit", "1248"))
                lstSuitName.Items.Add(New ListItem("60: Vin Suit", "1249"))


                lstGauntName.Items.Add(New ListItem("15: Curus Gauntlet", "1250"))
                lstGauntName.Items.Add(New ListItem("15: Floral Gauntlet", "1251"))
                lstGauntName.Items.Add(New ListItem("24: Iris Gauntlet", "1252"))
                lstGauntName.Items.Add(New ListItem("30: Sayram Gauntlet", "1253"))
                lstGauntName.Items.Add(New ListItem("33: Aster Gauntlet", "1254"))
                lstGauntName.Items.Add(New ListItem("43: Lily Gauntlet", "1255"))
                lstGauntName.Items.Add(New ListItem("45: Flury Gauntlet", "1256"))
                lstGauntName.Items.Add(New ListItem("50: Yuandain Gauntlet", "1257"))
                lstGauntName.Items.Add(New ListItem("53: Lavanda Gauntlet", "1258"))
                lstGauntName.Items.Add(New ListItem("60: Shuran Gauntlet", "1259"))
                lstGauntName.Items.Add(New ListItem("60: Sigel Gauntlet", "1260"))
                lstGauntName.Items.Add(New ListItem("60: Vin Gauntlet", "1261"))


                lstBootName.Items.Add(New ListItem("15: Curus Boots", "1262"))
                lstBootName.Items.Add(New ListItem("15: Floral Boots", "1263"))
                lstBootName.Items.Add(New ListItem("24: Iris Boots", "1264"))
                lstBootName.Items.Add(New ListItem("30: Sayram Boots", "1265"))
                lstBootName.Items.Add(New ListItem("33: Aster Boots", "1266"))
                lstBootName.Items.Add(New ListItem("43: Lily Boots", "1267"))
                lstBootName.Items.Add(New ListItem("45: Flury Boots", "1268"))
                lstBootName.Items.Add(New ListItem("50: Yuandain Boots", "1269"))
                lstBootName.Items.Add(New ListItem("53: Lavanda Boots", "1270"))
                lstBootName.Items.Add(New ListItem("60: Shuran Boots", "1271"))
                lstBootName.Items.Add(New ListItem("60: Sigel Boots", "1272"))
                lstBootName.Items.Add(New ListItem("60: Vin Boots", "1273"))
            End If

            If blnAcrobat = True Then
                ' Male Slepint Helmet, 745, and female Stinger Helmet, 1274, are again 529 apart.
                ' Silusia Boots, 1321, ends the female first-tier sets.
                lstHelmName.Items.Add(New ListItem("15: Stinger Helmet", "1274"))
                lstHelmName.Items.Add(New ListItem("15: Syanto Helmet", "1275"))
                lstHelmName.Items.Add(New ListItem("24: Vaindiec Helmet", "1276"))
                lstHelmName.Items.Add(New ListItem("30: Miracle Helmet", "1277"))
                lstHelmName.Items.Add(New ListItem("33: Phiatoic Helmet", "1278"))
                lstHelmName.Items.Add(New ListItem("43: Ferbain Helmet", "1279"))
                lstHelmName.Items.Add(New ListItem("45: Hyper Helmet", "1280"))
                lstHelmName.Items.Add(New ListItem("50: Rorient Helmet", "1281"))
                lstHelmName.Items.Add(New ListItem("53: Reandetal Helmet", "1282"))
                lstHelmName.Items.Add(New ListItem("60: Restron Helmet", "1283"))
                lstHelmName.Items.Add(New ListItem("60: Touthyeto Helmet", "1284"))
                lstHelmName.Items.Add(New ListItem("60: Silusia Helmet", "1285"))


                lstSuitName.Items.Add(New ListItem("15: Stinger Suit", "1286"))
                lstSuitName.Items.Add(New ListItem("15: Syanto Suit", "1287"))
                lstSuitName.Items.Add(New ListItem("24: Vaindiec Suit", "1288"))
                lstSuitName.Items.Add(New ListItem("30: Miracle Suit", "1289"))
                lstSuitName.Items.Add(New ListItem("33: Phiatoic Suit", "1290"))
                lstSuitName.Items.Add(New ListItem("43: Ferbain Suit", "1291"))
                lstSuitName.Items.Add(New ListItem("45: Hyper Suit", "1292"))
                lstSuitName.Items.Add(New ListItem("50: Rorient Suit", "1293"))
                lstSuitName.Items.Add(New ListItem("53: Reandetal Suit", "1294"))
                lstSuitName.Items.Add(New ListItem("60: Restron Suit", "1295"))
                lstSuitName.Items.Add(New ListItem("60: Touthyeto Suit", "1296"))
                lstSuitName.Items.Add(New ListItem("60: Silusia Suit", "1297"))

                lstGauntName.Items.Add(New ListItem("15: Stinger Gauntlet", "1298"))
                lstGauntName.Items.Add(New ListItem("15: Syanto Gauntlet", "1299"))
                lstGauntName.Items.Add(New ListItem("24: Vaindiec Gauntlet", "1300"))
                lstGauntName.Items.Add(New ListItem("30: Miracle Gauntlet", "1301"))
                lstGauntName.Items.Add(New ListItem("33: Phiatoic Gauntlet", "1302"))
                lstGauntName.Items.Add(New ListItem("43: Ferbain Gauntlet", "1303"))
                lstGauntName.Items.Add(New ListItem("45: Hyper Gauntlet", "1304"))
                lstGauntName.Items.Add(New ListItem("50: Rorient Gauntlet", "1305"))
                lstGauntName.Items.Add(New ListItem("53: Reandetal Gauntlet", "1306"))
                lstGauntName.Items.Add(New ListItem("60: Restron Gauntlet", "1307"))
                lstGauntName.Items.Add(New ListItem("60: Touthyeto Gauntlet", "1308"))
                lstGauntName.Items.Add(New ListItem("60: Silusia Gauntlet", "1309"))

                lstBootName.Items.Add(New ListItem("15: Stinger Boots", "1310"))
                lstBootName.Items.Add(New ListItem("15: Syanto Boots", "1311"))
                lstBootName.Items.Add(New ListItem("24: Vaindiec Boots", "1312"))
                lstBootName.Items.Add(New ListItem("30: Miracle Boots", "1313"))
                lstBootName.Items.Add(New ListItem("33: Phiatoic Boots", "1314"))
                lstBootName.Items.Add(New ListItem("43: Ferbain Boots", "1315"))
                lstBootName.Items.Add(New ListItem("45: Hyper Boots", "1316"))
                lstBootName.Items.Add(New ListItem("50: Rorient Boots", "1317"))
                lstBootName.Items.Add(New ListItem("53: Reandetal Boots", "1318"))
                lstBootName.Items.Add(New ListItem("60: Restron Boots", "1319"))
                lstBootName.Items.Add(New ListItem("60: Touthyeto Boots", "1320"))
                lstBootName.Items.Add(New ListItem("60: Silusia Boots", "1321"))
            End If

            If blnBlade = True Then
                ' The female second-tier sets keep the 40-value span and the same offset, so male
                ' Darkbin Helmet, 793, becomes female Darkomet Helmet, 1322. In a female Blade's
                ' helmet list Darkomet is index 17 and Nox is index 26.
                lstHelmName.Items.Add(New ListItem("59: Darkomet Helmet", "1322"))
                lstHelmName.Items.Add(New ListItem("71: Nirufy Helmet", "1323"))
                lstHelmName.Items.Add(New ListItem("75: Akan Helmet", "1324"))
                lstHelmName.Items.Add(New ListItem("83: Saryeve Helmet", "1325"))
                lstHelmName.Items.Add(New ListItem("90: Dest Helmet", "1326"))
                lstHelmName.Items.Add(New ListItem("95: Huaris Helmet", "1327"))
                lstHelmName.Items.Add(New ListItem("105: Haganes Helmet", "1328"))
                lstHelmName.Items.Add(New ListItem("105: Virain Helmet", "1329"))
                lstHelmName.Items.Add(New ListItem("107: Lavkeon Helmet", "1330"))
                lstHelmName.Items.Add(New ListItem("120: Nox Helmet", "1331"))
                lstSuitName.Items.Add(New ListItem("59: Darkomet Suit", "1332"))
                lstSuitName.Items.Add(New ListItem("71: Nirufy Suit", "1333"))
                lstSuitName.Items.Add(New ListItem("75: Akan Suit", "1334"))
                lstSuitName.Items.Add(New ListItem("83: Saryeve Suit", "1335"))
                lstSuitName.Items.Add(New ListItem("90: Dest Suit", "1336"))
                lstSuitName.Items.Add(New ListItem("95: Huaris Suit", "1337"))
                lstSuitName.Items.Add(New ListItem("105: Haganes Suit", "1338"))
                lstSuitName.Items.Add(New ListItem("105: Virain Suit", "1339"))
                lstSuitName.Items.Add(New ListItem("107: Lavkeon Suit", "1340"))
                lstSuitName.Items.Add(New ListItem("120: Nox Suit", "1341"))

                lstGauntName.Items.Add(New ListItem("59: Darkomet Gauntlet", "1342"))
                lstGauntName.Items.Add(New ListItem("71: Nirufy Gauntlet", "1343"))
                lstGauntName.Items.Add(New ListItem("75: Akan Gauntlet", "1344"))
                lstGauntName.Items.Add(New ListItem("83: Saryeve Gauntlet", "1345"))
                lstGauntName.Items.Add(New ListItem("90: Dest Gauntlet", "1346"))
                lstGauntName.Items.Add(New ListItem("95: Huaris Gauntlet", "1347"))
                lstGauntName.Items.Add(New ListItem("105: Haganes Gauntlet", "1348"))
                lstGauntName.Items.Add(New ListItem("105: Virain Gauntlet", "1349"))
                lstGauntName.Items.Add(New ListItem("107: Lavkeon Gauntlet", "1350"))
                lstGauntName.Items.Add(New ListItem("120: Nox Gauntlets", "1351"))

                lstBootName.Items.Add(New ListItem("59: Darkomet Boots", "1352"))
                lstBootName.Items.Add(New ListItem("71: Nirufy Boots", "1353"))
                lstBootName.Items.Add(New ListItem("75: Akan Boots", "1354"))
                lstBootName.Items.Add(New ListItem("83: Saryeve Boots", "1355"))
                lstBootName.Items.Add(New ListItem("90: Dest Boots", "1356"))
                lstBootName.Items.Add(New ListItem("95: Huaris Boots", "1357"))
                lstBootName.Items.Add(New ListItem("105: Haganes Boots", "1358"))
                lstBootName.Items.Add(New ListItem("105: Virain Boots", "1359"))
                lstBootName.Items.Add(New ListItem("107: Lavkeon Boots", "1360"))
                lstBootName.Items.Add(New ListItem("120: Nox Boots", "1361"))
            End If

            If blnKnight = True Then
                ' Male Keimay Helmet, 833, and female Keriphis Helmet, 1362, are 529 apart.
                lstHelmName.Items.Add(New ListItem("59: Keriphis Helmet", "1362"))
                lstHelmName.Items.Add(New ListItem("71: Rufoen Helmet", "1363"))
                lstHelmName.Items.Add(New ListItem("75: Warspon Helmet", "1364"))
                lstHelmName.Items.Add(New ListItem("83: Godvean Helmet", "1365"))
                lstHelmName.Items.Add(New ListItem("90: Weeshian Helmet", "1366"))
                lstHelmName.Items.Add(New ListItem("95: Redios Helmet", "1367"))
                lstHelmName.Items.Add(New ListItem("105: Extro Helmet", "1368"))
                lstHelmName.Items.Add(New ListItem("105: Knighz Helmet", "1369"))
                lstHelmName.Items.Add(New ListItem("107: Greynis Helmet", "1370"))
                ' The last helmet of this female set has the same label as the male one (Cruentus,
                ' 842 for male) under a different value. The Elementor, Psykeeper, Billposter,
                ' Ringmaster, Ranger and Jester sets share their last label with the male set in
                ' the same way. The female Blade set does not: Nox here against Noctis for male.
                lstHelmName.Items.Add(New ListItem("120: Cruentus Helmet", "1371"))

                lstSuitName.Items.Add(New ListItem("59: Keriphis Suit", "1372"))
                lstSuitName.Items.Add(New ListItem("71: Rufoen Suit", "1373"))
                lstSuitName.Items.Add(New ListItem("75: Warspon Suit", "1374"))
                lstSuitName.Items.Add(New ListItem("83: Godvean Suit", "1375"))
                lstSuitName.Items.Add(New ListItem("90: Weeshian Suit", "1376"))
                lstSuitName.Items.Add(New ListItem("95: Redios Suit", "1377"))
                lstSuitName.Items.Add(New ListItem("105: Extro Suit", "1378"))
                lstSuitName.Items.Add(New ListItem("105: Knighz Suit", "1379"))
                lstSuitName.Items.Add(New ListItem("107: Greynis Suit", "1380"))
                lstSuitName.Items.Add(New ListItem("120: Cruentus Suit", "1381"))

                lstGauntName.Items.Add(New ListItem("59: Keriphis Gauntlet", "1382"))
                lstGauntName.Items.Add(New ListItem("71: Rufoen Gauntlet", "1383"))
                lstGauntName.Items.Add(New ListItem("75: Warspon Gauntlet", "1384"))
                lstGauntName.Items.Add(New ListItem("83: Godvean Gauntlet", "1385"))
                lstGauntName.Items.Add(New ListItem("90: Weeshian Gauntlet", "1386"))
                lstGauntName.Items.Add(New ListItem("95: Redios Gauntlet", "1387"))
                lstGauntName.Items.Add(New ListItem("105: Extro Gauntlet", "1388"))
                lstGauntName.Items.Add(New ListItem("105: Knighz Gauntlet", "1389"))
                lstGauntName.Items.Add(New ListItem("107: Greynis Gauntlet", "1390"))
                lstGauntName.Items.Add(New ListItem("120: Cruentus Gauntlets", "1391"))

                lstBootName.Items.Add(New ListItem("59: Keriphis Boots", "1392"))
                lstBootName.Items.Add(New ListItem("71: Rufoen Boots", "1393"))
                lstBootName.Items.Add(New ListItem("75: Warspon Boots", "1394"))
                lstBootName.Items.Add(New ListItem("83: Godvean Boots", "1395"))
                lstBootName.Items.Add(New ListItem("90: Weeshian Boots", "1396"))
                lstBootName.Items.Add(New ListItem("95: Redios Boots", "1397"))
                lstBootName.Items.Add(New ListItem("105: Extro Boots", "1398"))
                lstBootName.Items.Add(New ListItem("105: Knighz Boots", "1399"))
                lstBootName.Items.Add(New ListItem("107: Greynis Boots", "1400"))
                lstBootName.Items.Add(New ListItem("120: Cruentus Boots", "1401"))
            End If

            If blnElementor = True Then
                ' Male Uon is 833 + 40 = 873 and female Urante is 1402. A female Elementor's
                ' helmet list holds 1 + 4 + 12 + 10 = 27 entries, with Nanemvis Helmet, 1411, last
                ' at index 26.
                lstHelmName.Items.Add(New ListItem("59: Urante Helmet", "1402"))
                lstHelmName.Items.Add(New ListItem("71: Sumifos Helmet", "1403"))
                lstHelmName.Items.Add(New ListItem("75: Myurian Helmet", "1404"))
                lstHelmName.Items.Add(New ListItem("83: Rhaneat Helmet", "1405"))
                lstHelmName.Items.Add(New ListItem("90: Ellean Helmet", "1406"))
                lstHelmName.Items.Add(New ListItem("95: Hyupirein Helmet", "1407"))
                lstHelmName.Items.Add(New ListItem("105: Shurian Helmet", "1408"))
                lstHelmName.Items.Add(New ListItem("105: Ellsis Helmet", "1409"))
                lstHelmName.Items.Add(New ListItem("107: Phahunin Helmet", "1410"))
                lstHelmName.Items.Add(New ListItem("120: Nanemvis Helmet", "1411"))

                lstSuitName.Items.Add(New ListItem("59: Urante Suit", "1412"))
                lstSuitName.Items.Add(New ListItem("71: Sumifos Suit", "1413"))
                lstSuitName.Items.Add(New ListItem("75: Myurian Suit", "1414"))
                lstSuitName.Items.Add(New ListItem("83: Rhaneat Suit", "1415"))
                lstSuitName.Items.Add(New ListItem("90: Ellean Suit", "1416"))
                lstSuitName.Items.Add(New ListItem("95: Hyupirein Suit", "1417"))
                lstSuitName.Items.Add(New ListItem("105: Shurian Suit", "1418"))
                lstSuitName.Items.Add(New ListItem("105: Ellsis Suit", "1419"))
                lstSuitName.Items.Add(New ListItem("107: Phahunin Suit", "1420"))
                lstSuitName.Items.Add(New ListItem("120: Nanemvis Suit", "1421"))

                lstGauntName.Items.Add(New ListItem("59: Urante Gauntlet", "1422"))
                lstGauntName.Items.Add(New ListItem("71: Sumifos Gauntlet", "1423"))
                lstGauntName.Items.Add(New ListItem("75: Myurian Gauntlet", "1424"))
                lstGauntName.Items.Add(New ListItem("83: Rhaneat Gauntlet", "1425"))
                lstGauntName.Items.Add(New ListItem("90: Ellean Gauntlet", "1426"))
                lstGauntName.Items.Add(New ListItem("95: Hyupirein Gauntlet", "1427"))
                lstGauntName.Items.Add(New ListItem("105: Shurian Gauntlet", "1428"))
                lstGauntName.Items.Add(New ListItem("105: Ellsis Gauntlet", "1429"))
                lstGauntName.Items.Add(New ListItem("107: Phahunin Gauntlet", "1430"))
                lstGauntName.Items.Add(New ListItem("120: Nanemvis Gauntlets", "1431"))

                lstBootName.Items.Add(New ListItem("59: Urante Boots", "1432"))
                lstBootName.Items.Add(New ListItem("71: Sumifos Boots", "1433"))
                lstBootName.Items.Add(New ListItem("75: Myurian Boots", "1434"))
                lstBootName.Items.Add(New ListItem("83: Rhaneat Boots", "1435"))
                lstBootName.Items.Add(New ListItem("90: Ellean Boots", "1436"))
                lstBootName.Items.Add(New ListItem("95: Hyupirein Boots", "1437"))
                lstBootName.Items.Add(New ListItem("105: Shurian Boots", "1438"))
                lstBootName.Items.Add(New ListItem("105: Ellsis Boots", "1439"))
                lstBootName.Items.Add(New ListItem("107: Phahunin Boots", "1440"))
                lstBootName.Items.Add(New ListItem("120: Nanemvis Boots", "1441"))
            End If

            If blnPsykeeper = True Then
                ' Male Rendaic is 913 and female Rensylien is 1442. For a female Psykeeper the Niz
                ' to Idunn helmets come first, at indices 5 to 16.
                lstHelmName.Items.Add(New ListItem("59: Rensylien Helmet", "1442"))
                lstHelmName.Items.Add(New ListItem("71: Khinyker Helmet", "1443"))
                lstHelmName.Items.Add(New ListItem("75: Roshel Helmet", "1444"))
                lstHelmName.Items.Add(New ListItem("83: Psephis Helmet", "1445"))
                lstHelmName.Items.Add(New ListItem("90: Gynas Helmet", "1446"))
                lstHelmName.Items.Add(New ListItem("95: Kafoneka Helmet", "1447"))
                lstHelmName.Items.Add(New ListItem("105: Mekaron Helmet", "1448"))
                lstHelmName.Items.Add(New ListItem("105: Psyuniper Helmet", "1449"))
                lstHelmName.Items.Add(New ListItem("107: Hellsinove Helmet", "1450"))
                lstHelmName.Items.Add(New ListItem("120: Twilight Helmet", "1451"))

                lstSuitName.Items.Add(New ListItem("59: Rensylien Suit", "1452"))
                lstSuitName.Items.Add(New ListItem("71: Khinyker Suit", "1453"))
                lstSuitName.Items.Add(New ListItem("75: Roshel Suit", "1454"))
                lstSuitName.Items.Add(New ListItem("83: Psephis Suit", "1455"))
                lstSuitName.Items.Add(New ListItem("90: Gynas Suit", "1456"))
                lstSuitName.Items.Add(New ListItem("95: Kafoneka Suit", "1457"))
                lstSuitName.Items.Add(New ListItem("105: Mekaron Suit", "1458"))
                lstSuitName.Items.Add(New ListItem("105: Psyuniper Suit", "1459"))
                lstSuitName.Items.Add(New ListItem("107: Hellsinove Suit", "1460"))
                lstSuitName.Items.Add(New ListItem("120: Twilight Suit", "1461"))

                lstGauntName.Items.Add(New ListItem("59: Rensylien Gauntlet", "1462"))
                lstGauntName.Items.Add(New ListItem("71: Khinyker Gauntlet", "1463"))
                lstGauntName.Items.Add(New ListItem("75: Roshel Gauntlet", "1464"))
                lstGauntName.Items.Add(New ListItem("83: Psephis Gauntlet", "1465"))
                lstGauntName.Items.Add(New ListItem("90: Gynas Gauntlet", "1466"))
                lstGauntName.Items.Add(New ListItem("95: Kafoneka Gauntlet", "1467"))
                lstGauntName.Items.Add(New ListItem("105: Mekaron Gauntlet", "1468"))
                lstGauntName.Items.Add(New ListItem("105: Psyuniper Gauntlet", "1469"))
                lstGauntName.Items.Add(New ListItem("107: Hellsinove Gauntlet", "1470"))
                lstGauntName.Items.Add(New ListItem("120: Twilight Gauntlets", "1471"))


                lstBootName.Items.Add(New ListItem("59: Rensylien Boots", "1472"))
                lstBootName.Items.Add(New ListItem("71: Khinyker Boots", "1473"))
                lstBootName.Items.Add(New ListItem("75: Roshel Boots", "1474"))
                lstBootName.Items.Add(New ListItem("83: Psephis Boots", "1475"))
                lstBootName.Items.Add(New ListItem("90: Gynas Boots", "1476"))
                lstBootName.Items.Add(New ListItem("95: Kafoneka Boots", "1477"))
                lstBootName.Items.Add(New ListItem("105: Mekaron Boots", "1478"))
                lstBootName.Items.Add(New ListItem("105: Psyuniper Boots", "1479"))
                lstBootName.Items.Add(New ListItem("107: Hellsinove Boots", "1480"))
                lstBootName.Items.Add(New ListItem("120: Twilight Boots", "1481"))
            End If

            If blnRingmaster = True Then
                ' Male Mectic is 953 and female Mecarine is 1482. The female Assist set, at
                ' indices 5 to 16, comes before this one.
                lstHelmName.Items.Add(New ListItem("59: Mecarine Helmet", "1482"))
                lstHelmName.Items.Add(New ListItem("71: Hanel Helmet", "1483"))
                lstHelmName.Items.Add(New ListItem("75: Paxt Helmet", "1484"))
                lstHelmName.Items.Add(New ListItem("83: Festein Helmet", "1485"))
                lstHelmName.Items.Add(New ListItem("90: Shrian Helmet", "1486"))
                lstHelmName.Items.Add(New ListItem("95: Lohendiff Helmet", "1487"))
                lstHelmName.Items.Add(New ListItem("105: Neclus Helmet", "1488"))
                lstHelmName.Items.Add(New ListItem("105: Remingster Helmet", "1489"))
                lstHelmName.Items.Add(New ListItem("107: Venlrai Helmet", "1490"))
                lstHelmName.Items.Add(New ListItem("120: Revenio Helmet", "1491"))

                lstSuitName.Items.Add(New ListItem("59: Mecarine Suit", "1492"))
                lstSuitName.Items.Add(New ListItem("71: Hanel Suit", "1493"))
                lstSuitName.Items.Add(New ListItem("75: Paxt Suit", "1494"))
                lstSuitName.Items.Add(New ListItem("83: Festein Suit", "1495"))
                lstSuitName.Items.Add(New ListItem("90: Shrian Suit", "1496"))
                lstSuitName.Items.Add(New ListItem("95: Lohendiff Suit", "1497"))
                lstSuitName.Items.Add(New ListItem("105: Neclus Suit", "1498"))
                lstSuitName.Items.Add(New ListItem("105: Remingster Suit", "1499"))
                lstSuitName.Items.Add(New ListItem("107: Venlrai Suit", "1500"))
                lstSuitName.Items.Add(New ListItem("120: Revenio Suit", "1501"))

                lstGauntName.Items.Add(New ListItem("59: Mecarine Gauntlet", "1502"))
                lstGauntName.Items.Add(New ListItem("71: Hanel Gauntlet", "1503"))
                lstGauntName.Items.Add(New ListItem("75: Paxt Gauntlet", "1504"))
                lstGauntName.Items.Add(New ListItem("83: Festein Gauntlet", "1505"))
                lstGauntName.Items.Add(New ListItem("90: Shrian Gauntlet", "1506"))
                lstGauntName.Items.Add(New ListItem("95: Lohendiff Gauntlet", "1507"))
                lstGauntName.Items.Add(New ListItem("105: Neclus Gauntlet", "1508"))
                lstGauntName.Items.Add(New ListItem("105: Remingster Gauntlet", "1509"))
                lstGauntName.Items.Add(New ListItem("107: Venlrai Gauntlet", "1510"))
                lstGauntName.Items.Add(New ListItem("120: Revenio Gauntlets", "1511"))


                lstBootName.Items.Add(New ListItem("59: Mecarine Boots", "1512"))
                lstBootName.Items.Add(New ListItem("71: Hanel Boots", "1513"))
                lstBootName.Items.Add(New ListItem("75: Paxt Boots", "1514"))
                lstBootName.Items.Add(New ListItem("83: Festein Boots", "1515"))
                lstBootName.Items.Add(New ListItem("90: Shrian Boots", "1516"))
                lstBootName.Items.Add(New ListItem("95: Lohendiff Boots", "1517"))
                lstBootName.Items.Add(New ListItem("105: Neclus Boots", "1518"))
                lstBootName.Items.Add(New ListItem("105: Remingster Boots", "1519"))
                lstBootName.Items.Add(New ListItem("107: Venlrai Boots", "1520"))
                lstBootName.Items.Add(New ListItem("120: Revenio Boots", "1521"))
            End If

            If blnBillposter = True Then
                ' Male Oriene is 993 and female Orgon is 1522. A female Billposter's suit list has
                ' 1 + 5 + 12 + 10 = 28 entries, with Grim Suit at index 27.
                lstHelmName.Items.Add(New ListItem("59: Orgon Helmet", "1522"))
                lstHelmName.Items.Add(New ListItem("71: Phaisel Helmet", "1523"))
                lstHelmName.Items.Add(New ListItem("75: Ales Helmet", "1524"))
                lstHelmName.Items.Add(New ListItem("83: Cumel Helmet", "1525"))
                lstHelmName.Items.Add(New ListItem("90: Aken Helmet", "1526"))
                lstHelmName.Items.Add(New ListItem("95: Srehios Helmet", "1527"))
                lstHelmName.Items.Add(New ListItem("105: Rodey Helmet", "1528"))
                lstHelmName.Items.Add(New ListItem("105: Billporon Helmet", "1529"))
                lstHelmName.Items.Add(New ListItem("107: Hanisbo Helmet", "1530"))
                lstHelmName.Items.Add(New ListItem("120: Grim Helmet", "1531"))

                lstSuitName.Items.Add(New ListItem("59: Orgon Suit", "1532"))
                lstSuitName.Items.Add(New ListItem("71: Phaisel Suit", "1533"))
                lstSuitName.Items.Add(New ListItem("75: Ales Suit", "1534"))
                lstSuitName.Items.Add(New ListItem("83: Cumel Suit", "1535"))
                lstSuitName.Items.Add(New ListItem("90: Aken Suit", "1536"))
                lstSuitName.Items.Add(New ListItem("95: Srehios Suit", "1537"))
                lstSuitName.Items.Add(New ListItem("105: Rodey Suit", "1538"))
                lstSuitName.Items.Add(New ListItem("105: Billporon Suit", "1539"))
                lstSuitName.Items.Add(New ListItem("107: Hanisbo Suit", "1540"))
                lstSuitName.Items.Add(New ListItem("120: Grim Suit", "1541"))

                lstGauntName.Items.Add(New ListItem("59: Orgon Gauntlet", "1542"))
                lstGauntName.Items.Add(New ListItem("71: Phaisel Gauntlet", "1543"))
                lstGauntName.Items.Add(New ListItem("75: Ales Gauntlet", "1544"))
                lstGauntName.Items.Add(New ListItem("83: Cumel Gauntlet", "1545"))
                lstGauntName.Items.Add(New ListItem("90: Aken Gautlet", "1546"))
                lstGauntName.Items.Add(New ListItem("95: Srehios Gauntlet", "1547"))
                lstGauntName.Items.Add(New ListItem("105: Rodey Gauntlet", "1548"))
                lstGauntName.Items.Add(New ListItem("105: Billporon Gauntlet", "1549"))
                lstGauntName.Items.Add(New ListItem("107: Hanisbo Gauntlet", "1550"))
                lstGauntName.Items.Add(New ListItem("120: Grim Gauntlets", "1551"))

                lstBootName.Items.Add(New ListItem("59: Orgon Boots", "1552"))
                lstBootName.Items.Add(New ListItem("71: Phaisel Boots", "1553"))
                lstBootName.Items.Add(New ListItem("75: Ales Boots", "1554"))
                lstBootName.Items.Add(New ListItem("83: Cumel Boots", "1555"))
                lstBootName.Items.Add(New ListItem("90: Aken Boots", "1556"))
                lstBootName.Items.Add(New ListItem("95: Srehios Boots", "1557"))
                lstBootName.Items.Add(New ListItem("105: Rodey Boots", "1558"))
                lstBootName.Items.Add(New ListItem("105: Billporon Boots", "1559"))
                lstBootName.Items.Add(New ListItem("107: Hanisbo Boots", "1560"))
                lstBootName.Items.Add(New ListItem("120: Grim Boots", "1561"))
            End If

            If blnRanger = True Then
                ' Male Grantus is 1033 and female Grentio is 1562. The female Acrobat set comes
                ' before it in the list.
                lstHelmName.Items.Add(New ListItem("59: Grentio Helmet", "1562"))
                lstHelmName.Items.Add(New ListItem("71: Gesanan Helmet", "1563"))
                lstHelmName.Items.Add(New ListItem("75: Okas Helmet", "1564"))
                lstHelmName.Items.Add(New ListItem("83: Luses Helmet", "1565"))
                lstHelmName.Items.Add(New ListItem("90: Aren Helmet", "1566"))
                lstHelmName.Items.Add(New ListItem("95: Rhenia Helmet", "1567"))
                lstHelmName.Items.Add(New ListItem("105: Tight Helmet", "1568"))
                lstHelmName.Items.Add(New ListItem("105: Raze Helmet", "1569"))
                lstHelmName.Items.Add(New ListItem("107: Hania Helmet", "1570"))
                lstHelmName.Items.Add(New ListItem("120: Acer Helmet", "1571"))

                lstSuitName.Items.Add(New ListItem("59: Grentio Suit", "1572"))
                lstSuitName.Items.Add(New ListItem("71: Gesanan Suit", "1573"))
                lstSuitName.Items.Add(New ListItem("75: Okas Suit", "1574"))
                lstSuitName.Items.Add(New ListItem("83: Luses Suit", "1575"))
                lstSuitName.Items.Add(New ListItem("90: Aren Suit", "1576"))
                lstSuitName.Items.Add(New ListItem("95: Rhenia Suit", "1577"))
                lstSuitName.Items.Add(New ListItem("105: Tight Suit", "1578"))
                lstSuitName.Items.Add(New ListItem("105: Raze Suit", "1579"))
                lstSuitName.Items.Add(New ListItem("107: Hania Suit", "1580"))
                lstSuitName.Items.Add(New ListItem("120: Acer Suit", "1581"))

                lstGauntName.Items.Add(New ListItem("59: Grentio Gauntlet", "1582"))
                lstGauntName.Items.Add(New ListItem("71: Gesanan Gauntlet", "1583"))
                lstGauntName.Items.Add(New ListItem("75: Okas Gauntlet", "1584"))
                lstGauntName.Items.Add(New ListItem("83: Luses Gauntlet", "1585"))
                lstGauntName.Items.Add(New ListItem("90: Aren Gauntlet", "1586"))
                lstGauntName.Items.Add(New ListItem("95: Rhenia Gauntlet", "1587"))
                lstGauntName.Items.Add(New ListItem("105: Tight Gauntlet", "1588"))
                lstGauntName.Items.Add(New ListItem("105: Raze Gauntlet", "1589"))
                lstGauntName.Items.Add(New ListItem("107: Hania Gauntlet", "1590"))
                lstGauntName.Items.Add(New ListItem("120: Acer Gauntlets", "1591"))

                lstBootName.Items.Add(New ListItem("59: Grentio Boots", "1592"))
                lstBootName.Items.Add(New ListItem("71: Gesanan Boots", "1593"))
                lstBootName.Items.Add(New ListItem("75: Okas Boots", "1594"))
                lstBootName.Items.Add(New ListItem("83: Luses Boots", "1595"))
                lstBootName.Items.Add(New ListItem("90: Aren Boots", "1596"))
                lstBootName.Items.Add(New ListItem("95: Rhenia Boots", "1597"))
                lstBootName.Items.Add(New ListItem("105: Tight Boots", "1598"))
                lstBootName.Items.Add(New ListItem("105: Raze Boots", "1599"))
                lstBootName.Items.Add(New ListItem("107: Hania Boots", "1600"))
                lstBootName.Items.Add(New ListItem("120: Acer Boots", "1601"))
            End If

            If blnJester = True Then
                ' Male Henen is 1073 and female Heintis is 1602. Velox Boots, at 1641, is the
                ' highest value this method adds and the last item of any list.
                lstHelmName.Items.Add(New ListItem("59: Heintis Helmet", "1602"))
                lstHelmName.Items.Add(New ListItem("71: Rokhantia Helmet", "1603"))
                lstHelmName.Items.Add(New ListItem("75: Kanarin Helmet", "1604"))
                lstHelmName.Items.Add(New ListItem("83: Spimel Helmet", "1605"))
                lstHelmName.Items.Add(New ListItem("90: Rasra Helmet", "1606"))
                lstHelmName.Items.Add(New ListItem("95: Merian Helmet", "1607"))
                lstHelmName.Items.Add(New ListItem("105: Nation Helmet", "1608"))
                lstHelmName.Items.Add(New ListItem("105: Jenes Helmet", "1609"))
                lstHelmName.Items.Add(New ListItem("107: Violin Helmet", "1610"))
                lstHelmName.Items.Add(New ListItem("120: Velox Helmet", "1611"))

                lstSuitName.Items.Add(New ListItem("59: Heintis Suit", "1612"))
                lstSuitName.Items.Add(New ListItem("71: Rokhantia Suit", "1613"))
                lstSuitName.Items.Add(New ListItem("75: Kanarin Suit", "1614"))
                lstSuitName.Items.Add(New ListItem("83: Spimel Suit", "1615"))
                lstSuitName.Items.Add(New ListItem("90: Rasra Suit", "1616"))
                lstSuitName.Items.Add(New ListItem("95: Merian Suit", "1617"))
                lstSuitName.Items.Add(New ListItem("105: Nation Suit", "1618"))
                lstSuitName.Items.Add(New ListItem("105: Jenes Suit", "1619"))
                lstSuitName.Items.Add(New ListItem("107: Violin Suit", "1620"))
                lstSuitName.Items.Add(New ListItem("120: Velox Suit", "1621"))

                lstGauntName.Items.Add(New ListItem("59: Heintis Gauntlet", "1622"))
                lstGauntName.Items.Add(New ListItem("71: Rokhantia Gauntlet", "1623"))
                lstGauntName.Items.Add(New ListItem("75: Kanarin Gauntlet", "1624"))
                lstGauntName.Items.Add(New ListItem("83: Spimel Gauntlet", "1625"))
                lstGauntName.Items.Add(New ListItem("90: Rasra Gauntlet", "1626"))
                lstGauntName.Items.Add(New ListItem("95: Merian Gauntlet", "1627"))
                lstGauntName.Items.Add(New ListItem("105: Nation Gauntlet", "1628"))
                lstGauntName.Items.Add(New ListItem("105: Jenes Gauntlet", "1629"))
                lstGauntName.Items.Add(New ListItem("107: Violin Gauntlet", "1630"))
                lstGauntName.Items.Add(New ListItem("120: Velox Gauntlets", "1631"))

                lstBootName.Items.Add(New ListItem("59: Heintis Boots", "1632"))
                lstBootName.Items.Add(New ListItem("71: Rokhantia Boots", "1633"))
                lstBootName.Items.Add(New ListItem("75: Kanarin Boots", "1634"))
                lstBootName.Items.Add(New ListItem("83: Spimel Boots", "1635"))
                lstBootName.Items.Add(New ListItem("90: Rasra Boots", "1636"))
                lstBootName.Items.Add(New ListItem("95: Merian Boots", "1637"))
                lstBootName.Items.Add(New ListItem("105: Nation Boots", "1638"))
                lstBootName.Items.Add(New ListItem("105: Jenes Boots", "1639"))
                lstBootName.Items.Add(New ListItem("107: Violin Boots", "1640"))
                lstBootName.Items.Add(New ListItem("120: Velox Boots", "1641"))
            End If

        End If

        ' The option resets run only on a full rebuild, after every list has been refilled and set
        ' back to its blank entry. A hero-only change skips them.
        clearPriOptions()
        clearSuitOptions()
        clearHelmOptions()
        clearGauntOptions()
        clearBootOptions()
        ' Off-hand items are rebuilt after the weapon list has been refilled and the hidden hand
        ' values reset to "0". The buildSkills call that follows is the only step shared with the
        ' hero-only path at the top.
        buildOffHandItems()
        ' buildSkills is the last step on both paths, so it always runs after hidHero holds the
        ' current hero.
        buildSkills()
    End Sub


End Class
