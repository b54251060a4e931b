Partial Public Class frmSim

#Region "Sub Routines"
    ''' <summary>
    ''' Builds the list of monsters whose danger is below the level chosen in lstMobDanger, filtered
    ''' by the type chosen in lstMobType and, for ids 353 to 360, by chkTicket. Monsters are tested
    ''' in ascending id order and kept in that same order.
    ''' </summary>
    Private Function fillMonsterArray() As monster()
        ' The bonuses are gathered once and the same array goes to getCharacter and to every
        ' calcMob call. That way all monsters are rated against one identical character.
        Dim tmpBonuses() As Integer = addUpBonuses(False, Nothing)
        ' getCharacter has to run after addUpBonuses, because it takes the array that call
        ' returns. calcMob only reads chr and bonuses(14) and assigns to neither, so rating one
        ' monster leaves the character as it was for the next block.
        Dim tmpThisCharacter As character = getCharacter(tmpBonuses)
        ' A VB bound of 512 gives 513 slots, 0 through 512. Only ids 1 to 496 are tested below, so
        ' even if every monster is kept the index stays within range. If more ids are added than
        ' the buffer has slots, the store into workingBeastArray will throw an index error.
        Dim workingBeastArray(512) As monster
        ' This counter is both the next free slot in workingBeastArray and the number of monsters
        ' kept so far. The final copy relies on it being exactly that count.
        Dim thisMonsterPosition As Integer = 0
        ' One variable is reassigned by every getMonster call. Each stored entry is whatever that
        ' call returned at the moment it passed the danger test.
        Dim thisMonster As monster

        ' This assumes an item is selected in lstMobDanger. SelectedItem is read late-bound, so
        ' with no selection the access to Value on Nothing throws before any monster is rated.
        Dim thisSelectedDanger As Single = lstMobDanger.SelectedItem.Value

        ' Both categories start enabled, and the Select Case below only switches one of them off.
        ' No selection turns both off, so the result is never filtered down to nothing by type
        ' alone.
        Dim hasRegular As Boolean = True
        ' Nothing after the Select Case assigns hasRegular or hasLord, so the choice made there
        ' holds for every block from id 1 to id 496.
        Dim hasLord As Boolean = True

        ' Type 1 keeps only blocks guarded by hasRegular, type 2 keeps only blocks guarded by
        ' hasLord, and any other value leaves both flags True so every monster is considered.
        Select Case CInt(lstMobType.SelectedItem.Value)
            ' CInt converts the late-bound Value before the match, so a numeric string holding 1
            ' selects this case just as the integer 1 does.
            Case 1
                ' With hasLord False, each lord-guarded block is passed over before getMonster
                ' runs. Lord monsters are then never fetched or rated, which is more than just
                ' leaving them out of the result.
                hasLord = False

            ' Type 2 also shuts out ids 353 to 360 whatever chkTicket says, because the inner test
            ' of those blocks needs hasRegular.
            Case 2
                ' Clearing hasRegular skips every regular-guarded block, the ticket blocks
                ' included, before any rating work is done for them.
                hasRegular = False

        End Select

        ' Each block follows the same steps: fetch a monster by id, pass it to calcMob with the
        ' character and bonuses, then compare its danger. The danger check must stay after
        ' calcMob. Which category a monster belongs to is decided only by the flag guarding its
        ' block.
        If hasRegular = True Then
            ' getMonster(1) runs only after the type check has passed, so an id the chosen type
            ' excludes costs no lookup at all.
            thisMonster = getMonster(1)
            ' calcMob takes mob ByRef, so the fields it writes (chrHitRate, secPerKill, avgDmg,
            ' danger and the rest) land on thisMonster itself. That is why the danger test right
            ' after it sees the new rating.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            ' The test is strictly less than, so a monster whose danger equals the selected level
            ' is left out. Every block uses the same comparison, so changing it in one place makes
            ' the list inconsistent.
            If thisMonster.danger < thisSelectedDanger Then
                ' The first monster kept always goes to slot 0, because thisMonsterPosition starts
                ' at 0 and only a passing test moves it on.
                workingBeastArray(thisMonsterPosition) = thisMonster
                ' The increment comes after the store, so the slot written is the count before
                ' this monster. With the two lines swapped, slot 0 would stay empty and every
                ' entry would sit one place too high.
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 2 is regular-guarded. If id 1 was dropped, id 2 takes slot 0; if id 1 was kept, it
        ' takes slot 1.
        If hasRegular = True Then
            thisMonster = getMonster(2)
            ' A worked hit rate: DEX 40 against flee 40 gives 40*1.6/80 = 0.8, and times 1.5 that
            ' is 1.2. Level 20 against level 20 gives 20*1.2/40 = 0.6. Then 1.2*0.6*100 = 72,
            ' bonuses(14) is added, and the sum is held within 20 and 96.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            ' With the selected danger at 50, a monster rated 49.9 is kept and one rated exactly
            ' 50 is not. The list prints danger with format 0, so a kept monster rated 49.6 shows
            ' as 50%.
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 3 is the last regular id before id 4, the first lord-guarded id.
        If hasRegular = True Then
            thisMonster = getMonster(3)
            ' The monster's own hit rate is held within 20 and 96, and evade is 100 minus it, so
            ' chrEvadeRate always ends between 4 and 80. At least a fifth of the monster's damage
            ' therefore counts toward danger.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 4 is the first lord-guarded id. Type 1 skips it; type 2 or any other value rates it.
        If hasLord = True Then
            thisMonster = getMonster(4)
            ' Danger is avgDmg * secPerKill * 100 / chr.hp. For example, an average of 10 damage a
            ' second over a 30 second kill against 600 HP gives 10*30*100/600 = 50.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 5 opens the next run of three regular ids, 5 to 7.
        If hasRegular = True Then
            thisMonster = getMonster(5)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 6 is regular-guarded. If kept, its slot is the number of monsters kept from ids 1 to
        ' 5.
        If hasRegular = True Then
            thisMonster = getMonster(6)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 7 is regular-guarded and is skipped only when type 2 is chosen.
        If hasRegular = True Then
            thisMonster = getMonster(7)
            ' Link Attack scales the link hit and the critical hit by one shared factor, 1 plus
            ' LINK_MULT times txtLinkers. With chkLinkAttack unticked that factor stays 1,
            ' whatever txtLinkers holds.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 8 is lord-guarded, the second id in the every-fourth-id pattern.
        If hasLord = True Then
            thisMonster = getMonster(8)
            ' Against a monster with block 20, each average hit of the character is scaled by 1 -
            ' 0.95*20/100 = 0.81. A block value above 96 counts as 96, which leaves a factor of
            ' 0.088.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 9 is regular-guarded and opens the run 9 to 11.
        If hasRegular = True Then
            thisMonster = getMonster(9)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 10 is regular-guarded. Of the Select Case outcomes, only type 2 removes it.
        If hasRegular = True Then
            thisMonster = getMonster(10)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 11 is regular-guarded, the last of its run before lord id 12.
        If hasRegular = True Then
            thisMonster = getMonster(11)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 12 is lord-guarded. Type 1 skips it without fetching it.
        If hasLord = True Then
            thisMonster = getMonster(12)
            ' Hits per second are 1 + aspd / 100, scaled by the hit rate. With aspd 50 and an 80%
            ' hit rate that is 1.5*0.8 = 1.2 landed hits a second.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 13 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(13)
            ' Each normal hit is at least 1. With avgAtk 30 against def 50 the hit counts as 1,
            ' not -20, so defence alone never brings damagePerSec to zero.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 14 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(14)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 15 is regular-guarded, the last before lord id 16.
        If hasRegular = True Then
            thisMonster = getMonster(15)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 16 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(16)
            ' A crit of 25 gives critRate 0.25, so the average hit is 0.75 of the link hit plus
            ' 0.25 of the doubled-attack hit. A crit above 100 counts as 100, and then every hit
            ' uses the critical value.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 17 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(17)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 18 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(18)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 19 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(19)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 20 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(20)
            ' secPerKill is mob.hp divided by damagePerSec, so 600 HP at 30 damage a second takes
            ' 20 seconds. A longer kill raises danger in direct proportion.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 21 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(21)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 22 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(22)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 23 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(23)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 24 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(24)
            ' The hit the character takes is maxDmg minus the character's def, at least 1. With
            ' maxDmg 40 and def 15 that is 25, and a blocked hit keeps 5% of it, 1.25.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 25 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(25)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 26 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(26)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 27 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(27)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 28 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(28)
            ' A ranged monster is weighed against chr.rblk and any other against chr.mblk. The
            ' same character can therefore pass the danger test for one monster and fail it for an
            ' otherwise equal monster of the other kind.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 29 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(29)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 30 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(30)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 31 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(31)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 32 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(32)
            ' Worked avgDmg: evade 30, block rate 0.2, hit 25 and blocked hit 1.25 give
            ' 0.7*(1.25*0.2 + 25*0.8) = 0.7*20.25 = 14.175 damage per monster swing.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 33 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(33)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 34 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(34)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 35 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(35)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 36 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(36)
            ' Carrying on with avgDmg 14.175 and a 20 second kill against 1000 HP, danger is
            ' 14.175*20*100/1000 = 28.35. That passes a selected level of 30 and fails one of 25.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 37 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(37)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 38 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(38)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 39 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(39)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 40 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(40)
            ' The Amplification boxes change only expPerKill and expPerHour, never danger, so
            ' ticking them cannot add a monster to this list or take one out.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 41 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(41)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 42 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(42)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 43 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(43)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 44 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(44)
            ' expPerHour divides by secPerKill + travelTime + spawnTime. With 100 exp a kill and
            ' 20 + 5 + 5 seconds that is 100*3600/30 = 12,000, but neither time feeds danger.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 45 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(45)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 46 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(46)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 47 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(47)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 48 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(48)
            ' The character's block rate counts as at most 96, so even a fully blocking character
            ' still takes full hits on 4% of the landed swings in this rating.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 49 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(49)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 50 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(50)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 51 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(51)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 52 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(52)
            ' bonuses(14) is added before the 20 to 96 clamp, so a large Hit Rate bonus can lift
            ' the rate to 96 but never past it.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 53 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(53)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 54 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(54)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 55 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(55)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 56 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(56)
            ' The level ratio weighs the character's level against the monster's. Level 10 against
            ' 30 gives 10*1.2/40 = 0.3, and level 30 against 10 gives 36/40 = 0.9.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 57 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(57)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 58 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(58)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 59 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(59)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 60 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(60)
            ' In the monster's own hit formula the character's DEX is halved. DEX 40 counts as 20
            ' there, against the monster's hit value.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 61 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(61)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 62 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(62)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 63 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(63)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 64 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(64)
            ' The highest critical uses chr.atk while the average uses chr.avgAtk, so the value
            ' shown as Highest critical can exceed the critical part folded into avgHit.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 65 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(65)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 66 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(66)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 67 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(67)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 68 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(68)
            ' A danger of 100 or more means the damage taken during one kill equals or exceeds the
            ' character's HP. Such monsters pass here only when the selected level is set above
            ' that rating.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 69 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(69)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 70 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(70)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 71 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(71)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 72 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(72)
            ' calcMob reads chkLinkAttack, txtLinkers and the three Amplification boxes on every
            ' call, so each block rates with the control states current at that moment.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 73 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(73)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 74 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(74)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 75 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(75)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 76 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(76)
            ' A raw hit rate of 120 is held at 96 and one of 10 is raised to 20, so no monster is
            ' rated as always or never hit.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 77 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(77)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 78 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(78)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 79 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(79)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 80 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(80)
            ' Three ticked Amplification boxes give 1 + 0.5*3 = 2.5 times the monster's exp per
            ' kill, and one ticked box gives 1.5 times.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 81 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(81)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 82 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(82)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 83 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(83)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 84 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(84)
            ' Before each block, thisMonsterPosition is at most the number of ids tested so far.
            ' Here, before the store for id 84, it is at most 83.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 85 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(85)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 86 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(86)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 87 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(87)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 88 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(88)
            ' The danger test sits inside the guard, so a monster skipped by type is neither rated
            ' nor compared and leaves the counter untouched.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 89 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(89)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 90 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(90)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 91 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(91)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 92 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(92)
            ' fillMobList sorts the returned array with compareMonster in the lstSort mode, so the
            ' ascending id order built here lasts only until that sort.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 93 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(93)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 94 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(94)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 95 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(95)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 96 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(96)
            ' If the monster chosen in lstMobs is no longer kept, fillMobList finds no matching id
            ' and selects index 0 instead.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 97 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(97)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 98 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(98)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 99 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(99)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 100 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(100)
            ' On an empty result, fillMobList sets no selection and calls
            ' lstMobs_SelectedIndexChanged, which clears txtMob and leaves because SelectedItem is
            ' Nothing.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 101 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(101)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 102 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(102)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 103 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(103)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 104 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(104)
            ' Raising the character's def lowers cblDmg until it reaches the floor of 1. Past that
            ' point more defence no longer lowers this monster's danger.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 105 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(105)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 106 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(106)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 107 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(107)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 108 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(108)
            ' A faster kill lowers danger as well: halving secPerKill from 20 to 10 halves the
            ' rating, for example from 28.35 to 14.175.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 109 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(109)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 110 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(110)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 111 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(111)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 112 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(112)
            ' Higher chr.hp lowers danger in inverse proportion: the 28.35 from 1000 HP becomes
            ' 14.175 at 2000 HP.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 113 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(113)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 114 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(114)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 115 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(115)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 116 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(116)
            ' Link Attack lowers danger only through a shorter kill. The damage the monster deals
            ' per swing does not depend on it.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 117 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(117)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 118 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(118)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 119 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(119)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 120 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(120)
            ' The monster's evade term weighs its level against the character's. A monster far
            ' below the character has a low own hit rate, which raises chrEvadeRate up to the cap
            ' of 80.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 121 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(121)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 122 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(122)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 123 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(123)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 124 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(124)
            ' chrSpecialDmg is the normal hit times the link factor. With the box unticked it
            ' equals chrNormalDmg exactly.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 125 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(125)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 126 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(126)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 127 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(127)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 128 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(128)
            ' damagePerSec is used for secPerKill, and the monster's HP is read through mob.hp, so
            ' a monster with more HP gives proportionally more danger at the same damage taken per
            ' second.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 129 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(129)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 130 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(130)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 131 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(131)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 132 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(132)
            ' The monster's block cuts 95% of a blocked hit, the same ratio as blkDmg on the
            ' character's side, so block works the same way in both directions.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 133 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(133)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 134 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(134)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 135 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(135)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 136 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(136)
            ' For a level 20 character, a DEX of 60 against flee 20 gives 60*1.6/80 = 1.2, times
            ' 1.5 = 1.8, times 0.6 times 100 = 108, which is then held at 96.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 137 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(137)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 138 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(138)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 139 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(139)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 140 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(140)
            ' All blocks compare against the one thisSelectedDanger read before the first block,
            ' so lstMobDanger is read once per call, not once per monster.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 141 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(141)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 142 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(142)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 143 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(143)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 144 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(144)
            ' An evade of 80 means 20% of the monster's swings count, so the avgDmg of a 25-damage
            ' hit with no block is 0.2*25 = 5.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 145 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(145)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 146 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(146)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 147 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(147)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 148 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(148)
            ' With a character block rate of 0.96 and an evade of 4, a 25-damage hit averages
            ' 0.96*(1.25*0.96 + 25*0.04) = 0.96*2.2 = 2.112.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 149 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(149)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 150 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(150)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 151 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(151)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 152 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(152)
            ' Only danger decides whether this monster is kept. expPerHour and the other fields
            ' calcMob sets are carried along for the list text and the sort.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 153 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(153)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 154 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(154)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 155 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(155)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 156 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(156)
            ' fillMobList writes level, danger, expPerHour and name for each kept monster, so
            ' every field it prints must already be set here by calcMob or by getMonster.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 157 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(157)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 158 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(158)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 159 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(159)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 160 is lord-guarded, the last id of the every-fourth-id run.
        If hasLord = True Then
            thisMonster = getMonster(160)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Up to id 160 the lord-guarded ids fall every fourth id. Here two lord ids follow each
        ' other, and from this point the guard of each id has to be read individually rather than
        ' inferred from the pattern.
        If hasLord = True Then
            ' Id 161 starts the new lord spacing, 161 plus a multiple of 4, which holds through id
            ' 249.
            thisMonster = getMonster(161)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            ' Lord and regular monsters face the same strict danger test. The flags decide only
            ' whether a monster is rated at all.
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 162 is regular-guarded, the first after lord 161.
        If hasRegular = True Then
            thisMonster = getMonster(162)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 163 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(163)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 164 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(164)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 165 is lord-guarded, four ids after 161.
        If hasLord = True Then
            thisMonster = getMonster(165)
            ' Ranged monsters count the character's rblk here. A character with high mblk and low
            ' rblk can keep many melee monsters and few ranged ones under the same level.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 166 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(166)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 167 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(167)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 168 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(168)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 169 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(169)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 170 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(170)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 171 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(171)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 172 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(172)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 173 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(173)
            ' With crit 0, avgHit is the link hit alone; with crit 100, it is max(1, avgAtk*2 -
            ' def) times link alone.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 174 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(174)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 175 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(175)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 176 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(176)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 177 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(177)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 178 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(178)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 179 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(179)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 180 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(180)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 181 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(181)
            ' Doubling avgAtk before subtracting def makes the critical hit gain more than twice
            ' over against high defence: avgAtk 30 and def 25 give 5 normal but 35 critical.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 182 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(182)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 183 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(183)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 184 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(184)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 185 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(185)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 186 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(186)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 187 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(187)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 188 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(188)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 189 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(189)
            ' aspd 0 gives one swing a second and aspd 100 gives two, so doubling aspd from 50 to
            ' 100 raises the swings from 1.5 to 2, not twofold.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 190 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(190)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 191 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(191)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 192 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(192)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 193 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(193)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 194 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(194)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 195 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(195)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 196 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(196)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 197 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(197)
            ' The monster's evade (chrEvadeRate) does not use the Hit Rate bonus in bonuses(14).
            ' That bonus only raises the character's own hit rate.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 198 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(198)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 199 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(199)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 200 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(200)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 201 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(201)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 202 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(202)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 203 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(203)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 204 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(204)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 205 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(205)
            ' A monster with block 96 or more keeps the 0.088 factor, so each of the character's
            ' landed hits averages under a tenth of its value and secPerKill grows about
            ' elevenfold.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 206 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(206)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 207 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(207)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 208 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(208)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 209 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(209)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 210 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(210)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 211 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(211)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 212 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(212)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 213 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(213)
            ' Every kept entry takes the next slot in order, so slots 0 to thisMonsterPosition - 1
            ' are always filled with no gaps, which the final copy depends on.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 214 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(214)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 215 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(215)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 216 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(216)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 217 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(217)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 218 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(218)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 219 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(219)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 220 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(220)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 221 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(221)
            ' A monster whose maxDmg does not exceed the character's def still deals 1 per landed
            ' hit, so its danger stays above zero.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 222 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(222)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 223 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(223)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 224 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(224)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 225 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(225)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 226 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(226)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 227 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(227)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 228 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(228)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 229 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(229)
            ' Because danger multiplies per-swing damage by secPerKill, a monster that hits hard
            ' but dies in 2 seconds can rate below a weak one that takes 60 seconds to kill.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 230 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(230)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 231 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(231)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 232 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(232)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 233 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(233)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 234 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(234)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 235 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(235)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 236 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(236)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 237 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(237)
            ' With 2 linkers and LINK_MULT as the per-linker step, the link factor is 1 +
            ' 2*LINK_MULT, applied equally to the normal and critical parts of avgHit.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 238 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(238)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 239 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(239)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 240 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(240)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 241 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(241)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 242 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(242)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 243 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(243)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 244 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(244)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 245 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(245)
            ' The hit rate divides by dex + flee and by lv + level, so both ratios stay below
            ' their multipliers: the DEX part is under 1.6 and the level part under 1.2 for
            ' positive values.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 246 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(246)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 247 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(247)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 248 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(248)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 249 is lord-guarded, the last id spaced four after 161.
        If hasLord = True Then
            thisMonster = getMonster(249)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 250 is regular-guarded. From here lord ids come every three ids for a short stretch.
        If hasRegular = True Then
            thisMonster = getMonster(250)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 251 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(251)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 252 is lord-guarded, three ids after 249.
        If hasLord = True Then
            thisMonster = getMonster(252)
            ' The blocked-hit share blkDmg is 5% of cblDmg, so a cblDmg of 1 gives blkDmg 0.05,
            ' and the average never rounds a blocked hit to zero.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 253 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(253)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 254 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(254)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 255 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(255)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 256 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(256)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 257 is regular-guarded, the last before the run of three lord ids.
        If hasRegular = True Then
            thisMonster = getMonster(257)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Ids 258, 259 and 260 are all lord-guarded in a row. Moving a monster between categories
        ' means changing only the flag on its own block.
        If hasLord = True Then
            ' Id 258 is the first of the three lord-guarded ids 258 to 260.
            thisMonster = getMonster(258)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            ' With type 1 chosen, the three lord ids 258 to 260 in a row add nothing and leave
            ' thisMonsterPosition where id 257 left it.
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 259 is lord-guarded, the middle of the run.
        If hasLord = True Then
            thisMonster = getMonster(259)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 260 is lord-guarded, the end of the run.
        If hasLord = True Then
            thisMonster = getMonster(260)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 261 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(261)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 262 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(262)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 263 is lord-guarded. After it come twenty regular ids in a row, 264 to 283.
        If hasLord = True Then
            thisMonster = getMonster(263)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 264 is regular-guarded, the first of the long regular run.
        If hasRegular = True Then
            thisMonster = getMonster(264)
            ' Under type 2 the run 264 to 283 is skipped whole, so none of these twenty ids is
            ' fetched.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 265 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(265)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 266 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(266)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 267 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(267)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 268 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(268)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 269 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(269)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 270 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(270)
            ' A character level far above the monster's raises the level part of the hit rate
            ' toward 1.2 and lowers the monster's own hit chance, which improves both sides of the
            ' rating at once.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 271 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(271)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 272 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(272)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 273 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(273)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 274 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(274)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 275 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(275)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 276 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(276)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 277 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(277)
            ' When two monsters have the same danger, both pass or both fail; the test never looks
            ' at exp or kill time.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 278 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(278)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 279 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(279)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 280 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(280)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 281 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(281)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 282 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(282)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 283 is regular-guarded, the end of the long regular run.
        If hasRegular = True Then
            thisMonster = getMonster(283)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 284 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(284)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 285 is regular-guarded, between lord ids 284 and 286.
        If hasRegular = True Then
            thisMonster = getMonster(285)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 286 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(286)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 287 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(287)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 288 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(288)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 289 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(289)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 290 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(290)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 291 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(291)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 292 is lord-guarded, the first of a pair with 293.
        If hasLord = True Then
            thisMonster = getMonster(292)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 293 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(293)
            ' A secPerKill of 0, as from a monster with 0 HP in its data, gives a danger of 0, so
            ' such a monster passes any positive selected level.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 294 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(294)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 295 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(295)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 296 is lord-guarded, paired with 297.
        If hasLord = True Then
            thisMonster = getMonster(296)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 297 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(297)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 298 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(298)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 299 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(299)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 300 is lord-guarded, paired with 301.
        If hasLord = True Then
            thisMonster = getMonster(300)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 301 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(301)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 302 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(302)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 303 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(303)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 304 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(304)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 305 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(305)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 306 is regular-guarded, alone between lord ids 305 and 307.
        If hasRegular = True Then
            thisMonster = getMonster(306)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 307 is lord-guarded, paired with 308.
        If hasLord = True Then
            thisMonster = getMonster(307)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 308 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(308)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 309 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(309)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 310 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(310)
            ' The ordering of blocks is the ordering of the returned array, so moving a block
            ' changes where its monster sits before fillMobList sorts.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 311 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(311)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 312 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(312)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 313 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(313)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 314 is lord-guarded, the first of three, 314 to 316.
        If hasLord = True Then
            thisMonster = getMonster(314)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 315 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(315)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 316 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(316)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 317 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(317)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 318 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(318)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 319 is regular-guarded, the first of six regular ids, 319 to 324.
        If hasRegular = True Then
            thisMonster = getMonster(319)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 320 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(320)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 321 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(321)
            ' The character's damage per second does not depend on how hard the monster hits, so
            ' only secPerKill links the two halves of calcMob into danger.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 322 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(322)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 323 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(323)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 324 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(324)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 325 is lord-guarded, the first of four, 325 to 328.
        If hasLord = True Then
            thisMonster = getMonster(325)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 326 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(326)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 327 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(327)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 328 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(328)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 329 is regular-guarded, the first of eight, 329 to 336.
        If hasRegular = True Then
            thisMonster = getMonster(329)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 330 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(330)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 331 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(331)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 332 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(332)
            ' A kept monster is stored with every field calcMob gave it, so fillMobList can print
            ' expPerHour without rating it again.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 333 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(333)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 334 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(334)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 335 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(335)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 336 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(336)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 337 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(337)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 338 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(338)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 339 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(339)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 340 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(340)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 341 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(341)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 342 is lord-guarded, five ids after 337.
        If hasLord = True Then
            thisMonster = getMonster(342)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 343 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(343)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 344 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(344)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 345 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(345)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 346 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(346)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 347 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(347)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 348 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(348)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 349 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(349)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 350 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(350)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 351 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(351)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 352 is lord-guarded, the last id before the ticket ids.
        If hasLord = True Then
            thisMonster = getMonster(352)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Ids 353 to 360 need two conditions: chkTicket must be ticked and regular monsters must
        ' be allowed. With the box unticked, or with type 2 selected, none of these eight is even
        ' rated.
        If chkTicket.Checked = True Then
            ' The ticket test wraps the type test, but both must hold, so their nesting order does
            ' not change which of ids 353 to 360 are rated.
            If hasRegular = True Then
                ' Id 353 is the first ticket id.
                thisMonster = getMonster(353)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                ' A ticket monster faces the same strict danger test as the others once both gates
                ' are passed.
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 354 is rated only with chkTicket ticked.
        If chkTicket.Checked = True Then
            ' Id 354 also needs hasRegular, so type 2 skips it even with the box ticked.
            If hasRegular = True Then
                thisMonster = getMonster(354)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 355 is gated by chkTicket.
        If chkTicket.Checked = True Then
            ' Id 355 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(355)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 356 is gated by chkTicket.
        If chkTicket.Checked = True Then
            ' Id 356 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(356)
                ' chkTicket.Checked is read again at every ticket block rather than once, but
                ' nothing in this function changes it between reads.
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 357 is gated by chkTicket.
        If chkTicket.Checked = True Then
            ' Id 357 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(357)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 358 is gated by chkTicket.
        If chkTicket.Checked = True Then
            ' Id 358 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(358)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 359 is gated by chkTicket.
        If chkTicket.Checked = True Then
            ' Id 359 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(359)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' Id 360 is the last ticket id.
        If chkTicket.Checked = True Then
            ' Id 360 also needs hasRegular.
            If hasRegular = True Then
                thisMonster = getMonster(360)
                calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
                If thisMonster.danger < thisSelectedDanger Then
                    workingBeastArray(thisMonsterPosition) = thisMonster
                    thisMonsterPosition = thisMonsterPosition + 1
                End If
            End If
        End If
        ' From id 361 the ticket box no longer applies, and blocks depend on the type flags alone
        ' again.
        If hasLord = True Then
            ' Id 361 is lord-guarded and opens a pattern of two lord ids followed by three regular
            ' ids, which holds through id 410.
            thisMonster = getMonster(361)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 362 is lord-guarded, paired with 361.
        If hasLord = True Then
            thisMonster = getMonster(362)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 363 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(363)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 364 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(364)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 365 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(365)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 366 is lord-guarded, paired with 367.
        If hasLord = True Then
            thisMonster = getMonster(366)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 367 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(367)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 368 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(368)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 369 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(369)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 370 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(370)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 371 is lord-guarded, paired with 372.
        If hasLord = True Then
            thisMonster = getMonster(371)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 372 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(372)
            ' Under type 1 each lord pair in this stretch adds nothing, so the next regular id
            ' takes the slot right after the last one kept.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 373 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(373)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 374 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(374)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 375 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(375)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 376 is lord-guarded, paired with 377.
        If hasLord = True Then
            thisMonster = getMonster(376)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 377 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(377)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 378 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(378)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 379 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(379)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 380 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(380)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 381 is lord-guarded, paired with 382.
        If hasLord = True Then
            thisMonster = getMonster(381)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 382 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(382)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 383 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(383)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 384 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(384)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 385 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(385)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 386 is lord-guarded, paired with 387.
        If hasLord = True Then
            thisMonster = getMonster(386)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 387 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(387)
            ' A monster rated just above the selected level, such as 50.01 against 50, is dropped
            ' although the list would print it as 50%.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 388 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(388)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 389 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(389)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 390 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(390)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 391 is lord-guarded, paired with 392.
        If hasLord = True Then
            thisMonster = getMonster(391)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 392 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(392)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 393 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(393)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 394 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(394)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 395 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(395)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 396 is lord-guarded, paired with 397.
        If hasLord = True Then
            thisMonster = getMonster(396)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 397 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(397)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 398 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(398)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 399 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(399)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 400 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(400)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 401 is lord-guarded, paired with 402.
        If hasLord = True Then
            thisMonster = getMonster(401)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 402 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(402)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 403 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(403)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 404 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(404)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 405 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(405)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 406 is lord-guarded, paired with 407.
        If hasLord = True Then
            thisMonster = getMonster(406)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 407 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(407)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 408 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(408)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 409 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(409)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 410 is regular-guarded, the last of the two-and-three pattern.
        If hasRegular = True Then
            thisMonster = getMonster(410)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 411 is lord-guarded and opens ten lord ids in a row, 411 to 420.
        If hasLord = True Then
            thisMonster = getMonster(411)
            ' Under type 1 the run 411 to 420 is skipped whole; under type 2 it is the longest
            ' stretch rated without a gap.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 412 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(412)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 413 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(413)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 414 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(414)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 415 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(415)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 416 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(416)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 417 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(417)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 418 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(418)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 419 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(419)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 420 is lord-guarded, the end of the lord run.
        If hasLord = True Then
            thisMonster = getMonster(420)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 421 is regular-guarded and opens thirty regular ids, 421 to 450.
        If hasRegular = True Then
            thisMonster = getMonster(421)
            ' Under type 2 none of ids 421 to 450 is fetched, so thisMonsterPosition is the same
            ' after id 450 as after id 420.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 422 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(422)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 423 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(423)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 424 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(424)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 425 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(425)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 426 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(426)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 427 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(427)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 428 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(428)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 429 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(429)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 430 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(430)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 431 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(431)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 432 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(432)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 433 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(433)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 434 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(434)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 435 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(435)
            ' The character rated here is the one built from tmpBonuses before the first block, so
            ' every id in this long run is rated against the same stats.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 436 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(436)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 437 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(437)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 438 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(438)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 439 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(439)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 440 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(440)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 441 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(441)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 442 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(442)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 443 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(443)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 444 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(444)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 445 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(445)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 446 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(446)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 447 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(447)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 448 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(448)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 449 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(449)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 450 is regular-guarded, the end of the thirty-id run.
        If hasRegular = True Then
            thisMonster = getMonster(450)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 451 is lord-guarded and opens a pattern of one lord id followed by three regular ids,
        ' through id 478.
        If hasLord = True Then
            thisMonster = getMonster(451)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 452 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(452)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 453 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(453)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 454 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(454)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 455 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(455)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 456 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(456)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 457 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(457)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 458 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(458)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 459 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(459)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 460 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(460)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 461 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(461)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 462 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(462)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 463 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(463)
            ' If getMonster returned a monster whose fields were left over from an earlier rating,
            ' calcMob still writes every field that the danger test reads, so the test uses this
            ' call's values.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 464 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(464)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 465 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(465)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 466 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(466)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 467 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(467)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 468 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(468)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 469 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(469)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 470 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(470)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 471 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(471)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 472 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(472)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 473 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(473)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 474 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(474)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 475 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(475)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 476 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(476)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 477 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(477)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 478 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(478)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 479 is lord-guarded and opens three lord ids, 479 to 481.
        If hasLord = True Then
            thisMonster = getMonster(479)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 480 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(480)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 481 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(481)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 482 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(482)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 483 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(483)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 484 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(484)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 485 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(485)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 486 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(486)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 487 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(487)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 488 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(488)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 489 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(489)
            ' After this many blocks, thisMonsterPosition still cannot exceed 489 here, far below
            ' the 513 slots, since each block adds at most one entry.
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 490 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(490)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 491 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(491)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 492 is regular-guarded.
        If hasRegular = True Then
            thisMonster = getMonster(492)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 493 is lord-guarded and opens three lord ids, 493 to 495.
        If hasLord = True Then
            thisMonster = getMonster(493)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 494 is lord-guarded.
        If hasLord = True Then
            thisMonster = getMonster(494)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' Id 495 is lord-guarded, the last lord id tested.
        If hasLord = True Then
            thisMonster = getMonster(495)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If
        ' 496 is the highest id tested. Any id appended after this block adds one more possible
        ' entry to the 513-slot buffer.
        If hasRegular = True Then
            ' Id 496 is regular-guarded and is the only id after the last lord run.
            thisMonster = getMonster(496)
            calcMob(thisMonster, tmpThisCharacter, tmpBonuses)
            ' This is the last danger test, so after it thisMonsterPosition is the final kept
            ' count that sizes keptMobArray.
            If thisMonster.danger < thisSelectedDanger Then
                workingBeastArray(thisMonsterPosition) = thisMonster
                ' This increment is the last change to the counter. Whatever it holds after this
                ' block is used unchanged for the bound and the copy loop.
                thisMonsterPosition = thisMonsterPosition + 1
            End If
        End If

        ' When nothing passed the filter, thisMonsterPosition is 0 and this declares an array with
        ' upper bound -1. In VB that is a valid empty array, so the caller gets a zero-length
        ' array, never Nothing. For example, 3 kept monsters give a bound of 2 and an array of 3
        ' elements.
        Dim keptMobArray(thisMonsterPosition - 1) As monster
        ' Only the filled slots, 0 to thisMonsterPosition - 1, are copied. The unused tail of the
        ' working buffer is dropped, so the result holds no empty entries.
        For i As Integer = 0 To thisMonsterPosition - 1 Step 1
            ' Slot i of the buffer holds the i-th monster kept in id order, so this loop
            ' reproduces that order exactly in the smaller array.
            keptMobArray(i) = workingBeastArray(i)
        Next
        ' The returned array is sized to the exact count and keeps the ascending id order in which
        ' monsters were tested.
        Return keptMobArray
    End Function

#End Region

End Class
