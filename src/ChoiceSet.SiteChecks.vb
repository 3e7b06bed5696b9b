' Runs a fixed, ordered chain of database checks and reports the first one that stops the chain.
' Each step calls either TryRunCommand or AccessFlags.EnsureDbObject and turns the Boolean result
' into 1 or 0. It compares that number with an Int32 read from EmbeddedData, at an offset that
' climbs by 4 for each slot. On a match it shows a message through MessageBoxHelper, with the
' style read from the next slot and SessionSettings.Value as the last argument, then leaves the
' Try. Only a run that gets past all 46 steps reaches the final read that sets the result, so a
' step further down never runs once an earlier one has stopped the chain.
Partial Public NotInheritable Class ChoiceSet
    ''' <summary>
    ''' Shared and holding only a local, so each call reruns the whole chain from the first step and
    ''' carries nothing over from an earlier call except whatever the called helpers keep
    ''' themselves.
    ''' </summary>
    Public Shared Function RunSiteChecks() As Boolean
        ' Starts at the Boolean default False and is assigned only after the last step, so every
        ' early Exit Try and every caught exception returns False.
        Dim _mIsOk As Boolean
        Try
            ' A TryRunCommand step reads four consecutive Int32 slots: a flag made Boolean by
            ' comparing it with zero, a value cast to AccessFlags.DbConnection, the number the
            ' 1-or-0 result is compared with, and the message style. Here they are 154384, 154388,
            ' 154392 and 154396, so the next step begins 16 bytes later at 154400. For example, if
            ' 154392 held 0, a False from TryRunCommand gives 0, the values match and the message
            ' shows, while a True gives 1 and the chain moves on.
            If If(TryRunCommand(StringTable.GetString2(620435), AppResources.TR_SantiyeBilgi_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154384) <> 0, CType(EmbeddedData.ReadInt32(154388), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154392) Then
                ' Exit Try follows whatever button the user picks, so the dialog reports the stop
                ' and does not decide it.
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620494), CType(EmbeddedData.ReadInt32(154396), MsgBoxStyle), SessionSettings.Value)
                ' Jumps past every later step and past the final assignment, straight to the
                ' Return with _mIsOk still False.
                Exit Try
            End If

            ' Same shape as the step above, using the next four slots, 154400 through 154412.
            ' StringTable entry 296630 as the third argument is shared by every TryRunCommand step
            ' except the two that pass SP_YD2000BankaAktarim and SP_YD2000CariAktarim.
            If If(TryRunCommand(StringTable.GetString2(620535), AppResources.TR_SantiyeTarih_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154400) <> 0, CType(EmbeddedData.ReadInt32(154404), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154408) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620594), CType(EmbeddedData.ReadInt32(154412), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' This step and the three after it all pass message entry 620666. A user sees the same
            ' text whichever of the four stops the chain, and only the slot offsets, 154416
            ' through 154472, tell them apart.
            If If(TryRunCommand(StringTable.GetString2(620635), AppResources.ViewTumPersonel, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154416) <> 0, CType(EmbeddedData.ReadInt32(154420), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154424) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620666), CType(EmbeddedData.ReadInt32(154428), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Sends the same AppResources.ViewTumPersonel text as the step above but with a
            ' different first argument, and reads its own four slots, 154432 through 154444.
            If If(TryRunCommand(StringTable.GetString2(620707), AppResources.ViewTumPersonel, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154432) <> 0, CType(EmbeddedData.ReadInt32(154436), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154440) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620666), CType(EmbeddedData.ReadInt32(154444), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' This step and the next pass an empty string as the second argument where the other
            ' TryRunCommand steps pass a resource text. The Boolean they return is still compared
            ' with its comparison slot, here 154456, in the usual way.
            If If(TryRunCommand(StringTable.GetString2(620752), "", StringTable.GetString2(296630), EmbeddedData.ReadInt32(154448) <> 0, CType(EmbeddedData.ReadInt32(154452), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154456) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620666), CType(EmbeddedData.ReadInt32(154460), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Last step of the opening TryRunCommand run; its style slot 154476 is followed
            ' directly by the five-slot EnsureDbObject layout starting at 154480.
            If If(TryRunCommand(StringTable.GetString2(620783), "", StringTable.GetString2(296630), EmbeddedData.ReadInt32(154464) <> 0, CType(EmbeddedData.ReadInt32(154468), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154472) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(620666), CType(EmbeddedData.ReadInt32(154476), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' EnsureDbObject blocks read five Int32 slots instead of four: the import mode,
            ' two flags, the value to compare and the message style. Here they run from 154480
            ' through 154496, so the next block starts 20 bytes on, at 154500. Each of these
            ' calls builds its connection text with TypeHolder78.Replace from the same three
            ' arguments instead of sharing one across checks.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154480), AccessFlags.ImportMode), StringTable.GetString2(620818), AppResources.FN_Muellifler, StringTable.GetString2(620845), EmbeddedData.ReadInt32(154484) <> 0, EmbeddedData.ReadInt32(154488) <> 0), 1, 0) = EmbeddedData.ReadInt32(154492) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(620850), CType(EmbeddedData.ReadInt32(154496), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Starts at 154500, right after the previous five-slot step, and shares its fifth text
            ' argument, entry 620845. The step after it returns to the four-slot TryRunCommand
            ' layout at 154520.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154500), AccessFlags.ImportMode), StringTable.GetString2(620887), AppResources.FN_Muhendisler, StringTable.GetString2(620845), EmbeddedData.ReadInt32(154504) <> 0, EmbeddedData.ReadInt32(154508) <> 0), 1, 0) = EmbeddedData.ReadInt32(154512) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(620916), CType(EmbeddedData.ReadInt32(154516), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Back to four slots: 154520 for the flag, 154524 for the connection, 154528 for the
            ' comparison and 154532 for the style.
            If If(TryRunCommand(StringTable.GetString2(620953), AppResources.TR_Santiye_DurumDegisim, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154520) <> 0, CType(EmbeddedData.ReadInt32(154524), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154528) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(621000), CType(EmbeddedData.ReadInt32(154532), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Its comparison slot is 154544; 154536 plus 8, as in every four-slot step, where the
            ' comparison value sits two slots after the flag.
            If If(TryRunCommand(StringTable.GetString2(621037), AppResources.TR_Santiye_SeviyeDegisim, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154536) <> 0, CType(EmbeddedData.ReadInt32(154540), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154544) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621086), CType(EmbeddedData.ReadInt32(154548), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 621188 is also used by the step passing SP_YD2000BankaAktarim, so both
            ' stops show the same text.
            If If(TryRunCommand(StringTable.GetString2(621127), AppResources.TR_SantiyeImalat_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154552) <> 0, CType(EmbeddedData.ReadInt32(154556), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154560) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621188), CType(EmbeddedData.ReadInt32(154564), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 621280 is also used by the step passing SP_YD2000CariAktarim, so these
            ' two stops cannot be told apart by the message alone.
            If If(TryRunCommand(StringTable.GetString2(621229), AppResources.TR_SantiyeImalat_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154568) <> 0, CType(EmbeddedData.ReadInt32(154572), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154576) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621280), CType(EmbeddedData.ReadInt32(154580), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 154584 through 154596; the run of TryRunCommand steps keeps the 16-byte stride
            ' unbroken until 154820.
            If If(TryRunCommand(StringTable.GetString2(621321), AppResources.TR_SantiyeKontrol_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154584) <> 0, CType(EmbeddedData.ReadInt32(154588), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154592) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621384), CType(EmbeddedData.ReadInt32(154596), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Like every step, it runs only when all steps above it found no match, so its check
            ' depends on its place in the order.
            If If(TryRunCommand(StringTable.GetString2(621425), AppResources.TR_SantiyeKontrol_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154600) <> 0, CType(EmbeddedData.ReadInt32(154604), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154608) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621478), CType(EmbeddedData.ReadInt32(154612), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Calls ShowMessage without keeping the MsgBoxResult, which leads to the same flow as
            ' the steps that keep it, since Exit Try follows either way.
            If If(TryRunCommand(StringTable.GetString2(621519), AppResources.TR_Santiye_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154616) <> 0, CType(EmbeddedData.ReadInt32(154620), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154624) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(621568), CType(EmbeddedData.ReadInt32(154628), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Slots 154632 through 154644; a mismatch on 154640 lets control fall through to the
            ' next If with nothing else changed.
            If If(TryRunCommand(StringTable.GetString2(621609), AppResources.TR_SantiyeBilgi_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154632) <> 0, CType(EmbeddedData.ReadInt32(154636), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154640) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(621658), CType(EmbeddedData.ReadInt32(154644), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Passes AppResources.TR_Santiye_MobilSil with its own message entry 621738 and style
            ' slot 154660.
            If If(TryRunCommand(StringTable.GetString2(621699), AppResources.TR_Santiye_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154648) <> 0, CType(EmbeddedData.ReadInt32(154652), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154656) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621738), CType(EmbeddedData.ReadInt32(154660), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 154664 through 154676, keeping the four-slot stride of 16 bytes.
            If If(TryRunCommand(StringTable.GetString2(621781), AppResources.TR_Hakedis_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154664) <> 0, CType(EmbeddedData.ReadInt32(154668), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154672) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(621830), CType(EmbeddedData.ReadInt32(154676), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Its comparison value comes from 154688; like the others, it is matched against a
            ' result that can only be 1 or 0.
            If If(TryRunCommand(StringTable.GetString2(621873), AppResources.TR_Hakedis_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154680) <> 0, CType(EmbeddedData.ReadInt32(154684), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154688) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621912), CType(EmbeddedData.ReadInt32(154692), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Any exception raised inside TryRunCommand here skips the If, goes to the Catch and
            ' returns False without showing this step's message.
            If If(TryRunCommand(StringTable.GetString2(621955), AppResources.TR_SantiyeFoto_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154696) <> 0, CType(EmbeddedData.ReadInt32(154700), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154704) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(622002), CType(EmbeddedData.ReadInt32(154708), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Slots 154712 through 154724; the style at 154724 is cast to MsgBoxStyle just as the
            ' connection slot is cast to its enum, with no check that the number is a defined
            ' member.
            If If(TryRunCommand(StringTable.GetString2(622045), AppResources.TR_SantiyeNot_MobilEkleSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154712) <> 0, CType(EmbeddedData.ReadInt32(154716), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154720) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622098), CType(EmbeddedData.ReadInt32(154724), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 622202 with style slot 154740.
            If If(TryRunCommand(StringTable.GetString2(622141), AppResources.TR_SantiyeRehber_MobilGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154728) <> 0, CType(EmbeddedData.ReadInt32(154732), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154736) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(622202), CType(EmbeddedData.ReadInt32(154740), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 622296 with style slot 154756.
            If If(TryRunCommand(StringTable.GetString2(622245), AppResources.TR_SantiyeRehber_MobilSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154744) <> 0, CType(EmbeddedData.ReadInt32(154748), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154752) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622296), CType(EmbeddedData.ReadInt32(154756), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 154760 through 154772.
            If If(TryRunCommand(StringTable.GetString2(622339), AppResources.TR_SantiyeGorev_MobilNotGuncelle, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154760) <> 0, CType(EmbeddedData.ReadInt32(154764), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154768) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622404), CType(EmbeddedData.ReadInt32(154772), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Last step before the two that change the third argument; its slots end at 154788.
            If If(TryRunCommand(StringTable.GetString2(622447), AppResources.TR_SantiyeGorev_MobilGuncelleSil, StringTable.GetString2(296630), EmbeddedData.ReadInt32(154776) <> 0, CType(EmbeddedData.ReadInt32(154780), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154784) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622512), CType(EmbeddedData.ReadInt32(154788), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' This step and the next pass StringTable entry 274208 as the third argument in place
            ' of 296630. They still follow the four-slot pattern, 154792 through 154804.
            If If(TryRunCommand(StringTable.GetString2(622555), AppResources.SP_YD2000BankaAktarim, StringTable.GetString2(274208), EmbeddedData.ReadInt32(154792) <> 0, CType(EmbeddedData.ReadInt32(154796), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154800) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621188), CType(EmbeddedData.ReadInt32(154804), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Final TryRunCommand step, ending at 154820. The 25 four-slot steps and 21 five-slot
            ' steps take 25×16 + 21×20 = 820 bytes from 154384, which lands exactly on the result
            ' slot 155204.
            If If(TryRunCommand(StringTable.GetString2(622598), AppResources.SP_YD2000CariAktarim, StringTable.GetString2(274208), EmbeddedData.ReadInt32(154808) <> 0, CType(EmbeddedData.ReadInt32(154812), AccessFlags.DbConnection)), 1, 0) = EmbeddedData.ReadInt32(154816) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(621280), CType(EmbeddedData.ReadInt32(154820), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' From here to the end, every step calls EnsureDbObject with entry 295922 as its fifth
            ' text argument, where the first two EnsureDbObject steps pass 620845. This step's
            ' five slots are 154824 through 154840.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154824), AccessFlags.ImportMode), StringTable.GetString2(622639), AppResources.ViewSantiye, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154828) <> 0, EmbeddedData.ReadInt32(154832) <> 0), 1, 0) = EmbeddedData.ReadInt32(154836) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(622662), CType(EmbeddedData.ReadInt32(154840), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Slots 154844 through 154860; the comparison value is the fourth slot, 154856.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154844), AccessFlags.ImportMode), StringTable.GetString2(622695), AppResources.ViewSantiyePersonel, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154848) <> 0, EmbeddedData.ReadInt32(154852) <> 0), 1, 0) = EmbeddedData.ReadInt32(154856) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622734), CType(EmbeddedData.ReadInt32(154860), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' The two flag slots here are 154868 and 154872, both read as nonzero-means-True.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154864), AccessFlags.ImportMode), StringTable.GetString2(622771), AppResources.ViewSantiyeMuellif, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154868) <> 0, EmbeddedData.ReadInt32(154872) <> 0), 1, 0) = EmbeddedData.ReadInt32(154876) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(622808), CType(EmbeddedData.ReadInt32(154880), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Its third argument, entry 299927, comes from a different part of the string table
            ' than its neighbours, but the call shape is the same.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154884), AccessFlags.ImportMode), StringTable.GetString2(299927), AppResources.ViewSantiyeImalat, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154888) <> 0, EmbeddedData.ReadInt32(154892) <> 0), 1, 0) = EmbeddedData.ReadInt32(154896) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(622845), CType(EmbeddedData.ReadInt32(154900), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' This step and the next share message entry 622935.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154904), AccessFlags.ImportMode), StringTable.GetString2(622882), AppResources.ViewSantiyePersonelTarihce, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154908) <> 0, EmbeddedData.ReadInt32(154912) <> 0), 1, 0) = EmbeddedData.ReadInt32(154916) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622935), CType(EmbeddedData.ReadInt32(154920), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 154924 through 154940.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154924), AccessFlags.ImportMode), StringTable.GetString2(622974), AppResources.ViewSantiyeMuellifler, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154928) <> 0, EmbeddedData.ReadInt32(154932) <> 0), 1, 0) = EmbeddedData.ReadInt32(154936) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(622935), CType(EmbeddedData.ReadInt32(154940), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 623064 with style slot 154960.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154944), AccessFlags.ImportMode), StringTable.GetString2(623017), AppResources.ViewSantiyeDenetimciler, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154948) <> 0, EmbeddedData.ReadInt32(154952) <> 0), 1, 0) = EmbeddedData.ReadInt32(154956) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623064), CType(EmbeddedData.ReadInt32(154960), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 623103 is also used by the step passing
            ' AppResources.ViewSantiyePersonelTarih, so both show the same text.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154964), AccessFlags.ImportMode), StringTable.GetString2(299558), AppResources.ViewSantiyeTum, StringTable.GetString2(295922), EmbeddedData.ReadInt32(154968) <> 0, EmbeddedData.ReadInt32(154972) <> 0), 1, 0) = EmbeddedData.ReadInt32(154976) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623103), CType(EmbeddedData.ReadInt32(154980), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' The only EnsureDbObject step whose fourth argument is a StringTable entry, 623171,
            ' rather than an AppResources member.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(154984), AccessFlags.ImportMode), StringTable.GetString2(623142), StringTable.GetString2(623171), StringTable.GetString2(295922), EmbeddedData.ReadInt32(154988) <> 0, EmbeddedData.ReadInt32(154992) <> 0), 1, 0) = EmbeddedData.ReadInt32(154996) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623305), CType(EmbeddedData.ReadInt32(155000), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Slots 155004 through 155020.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155004), AccessFlags.ImportMode), StringTable.GetString2(623344), AppResources.ViewSantiyePersonelTarih, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155008) <> 0, EmbeddedData.ReadInt32(155012) <> 0), 1, 0) = EmbeddedData.ReadInt32(155016) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(623103), CType(EmbeddedData.ReadInt32(155020), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Its comparison slot, 155036, is 155024 plus 12, as in every five-slot step.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155024), AccessFlags.ImportMode), StringTable.GetString2(299701), AppResources.ViewHakedis, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155028) <> 0, EmbeddedData.ReadInt32(155032) <> 0), 1, 0) = EmbeddedData.ReadInt32(155036) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623393), CType(EmbeddedData.ReadInt32(155040), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 155044 through 155060.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155044), AccessFlags.ImportMode), StringTable.GetString2(317906), AppResources.ViewYdsDataFoto, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155048) <> 0, EmbeddedData.ReadInt32(155052) <> 0), 1, 0) = EmbeddedData.ReadInt32(155056) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623432), CType(EmbeddedData.ReadInt32(155060), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 623520 with style slot 155080.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155064), AccessFlags.ImportMode), StringTable.GetString2(623471), AppResources.ViewSantiyeImalatKontrol, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155068) <> 0, EmbeddedData.ReadInt32(155072) <> 0), 1, 0) = EmbeddedData.ReadInt32(155076) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623520), CType(EmbeddedData.ReadInt32(155080), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Calls ShowMessage without keeping its result and exits the same way as the others.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155084), AccessFlags.ImportMode), StringTable.GetString2(623559), AppResources.ViewMobilImalat, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155088) <> 0, EmbeddedData.ReadInt32(155092) <> 0), 1, 0) = EmbeddedData.ReadInt32(155096) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(623590), CType(EmbeddedData.ReadInt32(155100), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 155104 through 155120.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155104), AccessFlags.ImportMode), StringTable.GetString2(623629), AppResources.ViewSantiyeImalatListe, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155108) <> 0, EmbeddedData.ReadInt32(155112) <> 0), 1, 0) = EmbeddedData.ReadInt32(155116) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(623674), CType(EmbeddedData.ReadInt32(155120), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 623713 with style slot 155140.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155124), AccessFlags.ImportMode), StringTable.GetString2(299821), AppResources.ViewFatura, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155128) <> 0, EmbeddedData.ReadInt32(155132) <> 0), 1, 0) = EmbeddedData.ReadInt32(155136) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623713), CType(EmbeddedData.ReadInt32(155140), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reads 155144 through 155160.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155144), AccessFlags.ImportMode), StringTable.GetString2(623752), AppResources.ViewKullanici, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155148) <> 0, EmbeddedData.ReadInt32(155152) <> 0), 1, 0) = EmbeddedData.ReadInt32(155156) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623779), CType(EmbeddedData.ReadInt32(155160), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Message entry 623849 with style slot 155180.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155164), AccessFlags.ImportMode), StringTable.GetString2(623818), AppResources.ViewHakedisOzet, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155168) <> 0, EmbeddedData.ReadInt32(155172) <> 0), 1, 0) = EmbeddedData.ReadInt32(155176) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(623849), CType(EmbeddedData.ReadInt32(155180), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Last step of the chain; its slots 155184 through 155200 end 4 bytes before the
            ' result slot 155204.
            If If(AccessFlags.EnsureDbObject(TypeHolder78.Replace(DocumentFormatEnum.Primary, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(155184), AccessFlags.ImportMode), StringTable.GetString2(623888), AppResources.ViewMalMudurlugu, StringTable.GetString2(295922), EmbeddedData.ReadInt32(155188) <> 0, EmbeddedData.ReadInt32(155192) <> 0), 1, 0) = EmbeddedData.ReadInt32(155196) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(623921), CType(EmbeddedData.ReadInt32(155200), MsgBoxStyle), SessionSettings.Value)
                Exit Try
            End If

            ' Reached only when no step matched. The result is True for any nonzero value in
            ' 155204, so even a full pass returns False when that slot holds zero.
            _mIsOk = EmbeddedData.ReadInt32(155204) <> 0
        Catch ex As Exception
            ' ErrorLog.Write receives the exception object itself, and control then leaves the
            ' Catch without rethrowing.
            ErrorLog.Write(ex)
        End Try
        ' An exception caught by the Catch, which only logs it, also ends up here. Because the assignment
        ' above is the Try block's last statement, any exception, including one thrown while
        ' reading that final slot, returns the default False without any message box of its own.
        Return _mIsOk
    End Function
End Class
