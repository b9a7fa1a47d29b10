Option Explicit On
Imports System
Imports System.Threading
Imports System.IO.Ports
Imports System.Globalization
Imports System.Resources


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the UI to the named culture. It then re-localizes Form1, the channel table's
    ''' drop-down lists, both grids' corner headers and three dialogs. Language_Temp must be a
    ''' culture name, and only "zh-CHS", "en" and "zh-CHT" fill the lists.
    ''' </summary>
    Public Sub Language_rs(ByVal Language_Temp As String)
        ' ApplyResources without an explicit culture reads the thread's CurrentUICulture, so this
        ' has to come before any resources are applied. Only the calling thread's culture changes.
        ' New CultureInfo throws for a null or unknown name, and that happens before anything on
        ' the form has been touched.
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(Language_Temp)
        '当前使用语言
        publicva.Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
        ' a is the only loop counter in this method, and all four copy loops share it. The first
        ' and third loops run it over 0-based combo box item indices, and the second and fourth
        ' over 1-based Collection positions. Each For statement sets its own start value, so
        ' nothing carries over from one loop to the next, and reordering the loops cannot leave a
        ' stale value behind.
        Dim a As Integer
        ' Form1's manager looks up texts for the culture set above. When that culture has none, it
        ' falls back to the neutral resources.
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        ' The wait cursor covers the list refills below.
        Cursor.Current = Cursors.WaitCursor '设置沙漏
        ' "$this" is the designer's resource key for the form itself, so this sets the form's own
        ' localized properties, such as its title.
        resources.ApplyResources(Me, "$this")
        ' ApplyResouce gets the same manager that was built for Form1 above. The three dialogs at
        ' the end of this method get the same pair of calls, a "$this" apply followed by
        ' ApplyResouce, each with a manager built from the dialog's own type. Any further form
        ' localized here would follow that same two-step pattern with its own manager.
        ApplyResouce(Me, resources)

        ''亚音频解码
        resources.ApplyResources(Column亚音频解码, "Column亚音频解码")
        ' The current items are copied before the Clear below, so codes added beyond the standard
        ' list survive the language switch. A VB Collection starts at index 1, not 0.
        Dim OldItems_rs As New Collection
        ' For an empty column Items.Count - 1 is -1, so the loop body does not run and OldItems_rs
        ' stays at Count 0. The branches below then pick the full standard list. For a filled
        ' column every item is copied in its current order, the off word at index 0 included.
        For a = 0 To Column亚音频解码.Items.Count - 1
            ' Collection.Add without a key accepts repeated values, so a code that appears twice
            ' in the column is stored twice and put back twice. Column item 0 lands at Collection
            ' position 1, item 1 at position 2, and so on, which is why the restore loop reads
            ' position a + 1.
            OldItems_rs.Add(Column亚音频解码.Items(a))
        Next
        ' Only the item lists change here. Values already stored in grid cells keep their old
        ' text. A combo box cell whose value is not among its column's items raises the grid's
        ' DataError event.
        Column亚音频解码.Items.Clear()
        ' publicva.Language holds the culture's name. Every Select Case in this method matches
        ' only "zh-CHS", "en" and "zh-CHT". For any other name the lists are cleared and nothing
        ' is added, except that the tone columns still get their kept items back, without an off
        ' word.
        Select Case publicva.Language
            ' publicva.Language comes from CultureInfo.ToString, which gives the culture's full
            ' name, so "en-US" arrives here as "en-US" and matches no case. Only the three names
            ' written in the cases fill the lists. Example: Language_rs("en-US") clears the decode
            ' column, adds no off word, and then puts back old items 2 onward.
            Case "zh-CHS"
                ' A column that already has items has been filled before, so only its first item,
                ' the off word, is rebuilt in the new language, and the old remaining items are
                ' put back after this Select. Whatever sat first is dropped, so the first item has
                ' to be the off word. Only an empty column gets the full standard list.
                If Not OldItems_rs.Count = 0 Then
                    ' Worked case: the column holds the full English list of 263 items, so Count
                    ' is 263. "OFF" at position 1 is replaced by this "关", and the loop after the
                    ' Select re-adds positions 2 to 263. The column again has 263 items, and every
                    ' code keeps its old index, with D023N still at 51.
                    Column亚音频解码.Items.AddRange(New Object() {"关"})
                Else
                    ' The full list runs in this order: the off word at index 0, the 50 numeric
                    ' tone values at 1 to 50 in ascending order, then the D codes ending in N
                    ' starting with D023N at index 51, then the same codes ending in I. The three
                    ' language branches differ only in the off word.
                    Column亚音频解码.Items.AddRange(New Object() {"关",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
                End If
            ' Only the off word differs from the zh-CHS branch.
            Case "en"
                ' The same filled-or-empty test as in the zh-CHS case picks between a lone off
                ' word and the full list. OldItems_rs was filled before the Clear, so its Count
                ' still describes the column as it was before this call.
                If Not OldItems_rs.Count = 0 Then
                    ' "OFF" is also the text at index 1 of the four on/off lists further down,
                    ' while here it sits at index 0. The same cell text therefore stands for
                    ' different positions depending on the column, so positions must be looked up
                    ' per column.
                    Column亚音频解码.Items.AddRange(New Object() {"OFF"})
                Else
                    Column亚音频解码.Items.AddRange(New Object() {"OFF",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
                End If
            ' Only the off word differs from the zh-CHS branch.
            Case "zh-CHT"
                ' zh-CHT follows the same rule as the other two cultures. Its off word 關 is the
                ' traditional form of the 关 used for zh-CHS. A decode cell that held 关 therefore
                ' keeps that text after a switch to zh-CHT, and the text is no longer in the
                ' rebuilt list.
                If Not OldItems_rs.Count = 0 Then
                    ' For a filled column only this one item is added here. The loop after the
                    ' Select appends the kept codes behind it, so 關 ends up as the first item at
                    ' index 0, where the next call expects the off word to be.
                    Column亚音频解码.Items.AddRange(New Object() {"關"})
                Else
                    ' Apart from 關 at index 0, this array matches the zh-CHS and en arrays item
                    ' for item. Switching among the three cultures therefore keeps every tone code
                    ' at the same index, and only the text at index 0 changes.
                    Column亚音频解码.Items.AddRange(New Object() {"關",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
                End If
        End Select
        ' The kept items go after the off word, in their old order. When the column was empty
        ' there is nothing to keep and the full list above stands.
        If Not OldItems_rs.Count = 0 Then
            '添加自定义亚音频码
            For a = 1 To OldItems_rs.Count - 1
                ' The Collection is indexed from 1, so OldItems_rs(a + 1) walks the old items 2 to
                ' Count and skips item 1, the old off word. Example: old items {"OFF", "67.0",
                ' "D023N"} give Count 3, a = 1 and 2 read "67.0" and "D023N", and after a switch
                ' to zh-CHS the list is {"关", "67.0", "D023N"}. With Count 1 the loop does not run
                ' and only the new off word remains.
                Column亚音频解码.Items.AddRange(New Object() {OldItems_rs(a + 1)})
            Next
        End If


        ''/*亚音频编码
        resources.ApplyResources(Column亚音频编码, "Column亚音频编码")
        ' The same Collection is reused for the encode column. It still holds the decode column's
        ' items until this Clear.
        OldItems_rs.Clear()
        ' The items are copied before the Clear below, as for the decode column.
        For a = 0 To Column亚音频编码.Items.Count - 1
            ' Items(a), with a running from 0 to Count - 1, copies the encode column in order. The
            ' decode column has already been rebuilt by this point and OldItems_rs was emptied
            ' just above, so the two columns' items never mix in the shared Collection.
            OldItems_rs.Add(Column亚音频编码.Items(a))
        Next
        ' The encode column is emptied only after its items are copied. Emptying it first would
        ' leave nothing to copy, OldItems_rs.Count would be 0, and the column would always get the
        ' full list, losing any codes added beyond it.
        Column亚音频编码.Items.Clear()
        ' This follows the same rule as the decode column, with the branches the other way round.
        ' A filled column keeps everything after its first item and gets only a new off word. An
        ' empty column gets the full list.
        If Not OldItems_rs.Count = 0 Then
            ' Worked case for an unmatched culture: old items {"OFF", "67.0"} with Language "fr"
            ' get no off word from this Select, and the loop restores "67.0", so the column
            ' becomes {"67.0"}. A later call then treats "67.0" at position 1 as the off word and
            ' drops it, leaving only the new off word.
            Select Case publicva.Language
                ' Each case adds exactly one item here. The restore loop below runs after this
                ' Select whichever case matched, or when none did, so the kept items are appended
                ' in every case.
                Case "zh-CHS"
                    Column亚音频编码.Items.AddRange(New Object() {"关"})
                Case "en"
                    ' This "OFF" is the same text the decode column gets for English, so after a
                    ' switch to English both tone columns again start with matching off words at
                    ' index 0.
                    Column亚音频编码.Items.AddRange(New Object() {"OFF"})
                Case "zh-CHT"
                    Column亚音频编码.Items.AddRange(New Object() {"關"})
            End Select
            '/*添加自定义亚音频码
            For a = 1 To OldItems_rs.Count - 1
                ' As in the decode column, the index is 1-based, so this reads old items 2 to
                ' Count and skips the old off word.
                Column亚音频编码.Items.AddRange(New Object() {OldItems_rs(a + 1)})
            Next
        Else
            ' This is the same full list as the decode column, with the off word first.
            Select Case publicva.Language
                ' This branch runs only when the encode column had no items before the Clear. Its
                ' list is the same 263 items as the decode column's full list, so while neither
                ' column holds custom codes, the same index means the same code in both.
                Case "zh-CHS"
                    Column亚音频编码.Items.AddRange(New Object() {"关",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
                ' Only the off word differs from the zh-CHS branch.
                Case "en"
                    ' Apart from "OFF" at index 0, these items match the zh-CHS array one for one,
                    ' so 254.1 sits at index 50 and D023N at 51 here as well.
                    Column亚音频编码.Items.AddRange(New Object() {"OFF",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
                ' Only the off word differs from the zh-CHS branch.
                Case "zh-CHT"
                    ' When the column is empty and the culture is none of these three, no case
                    ' matches and the encode column stays empty. The next call then sees Count 0
                    ' again and fills the full list if its culture matches a case.
                    Column亚音频编码.Items.AddRange(New Object() {"關",
                                                                     "67.0", "69.3", "71.9", "74.4", "77.0", "79.7",
                                                                     "82.5", "85.4", "88.5", "91.5", "94.8", "97.4",
                                                                     "100.0", "103.5", "107.2", "110.9", "114.8", "118.8",
                                                                     "123.0", "127.3", "131.8", "136.5", "141.3", "146.2",
                                                                     "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3",
                                                                     "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8",
                                                                     "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7",
                                                                     "229.1", "233.6", "241.8", "250.3", "254.1", "D023N", "D025N",
                                                                     "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N",
                                                                     "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N",
                                                                     "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N",
                                                                     "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N",
                                                                     "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N",
                                                                     "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N",
                                                                     "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N",
                                                                     "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N",
                                                                     "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N",
                                                                     "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N",
                                                                     "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N",
                                                                     "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N",
                                                                     "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N",
                                                                     "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N",
                                                                     "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D023I",
                                                                     "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I",
                                                                     "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I",
                                                                     "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I",
                                                                     "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I",
                                                                     "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I",
                                                                     "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I",
                                                                     "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I",
                                                                     "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I",
                                                                     "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I",
                                                                     "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I",
                                                                     "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I",
                                                                     "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I",
                                                                     "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I",
                                                                     "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I",
                                                                     "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
            End Select
        End If
        ' This still uses Form1's manager, which stays in use until it is replaced for the dialogs
        ' below.
        resources.ApplyResources(Column信道, "Column信道")
        ' The channel items are the same in every language, and nothing from the old list is kept,
        ' unlike the tone columns. The first item is a single space.
        Column信道.Items.Clear()
        ' Fourteen items at indices 0 to 13: a single space at 0, "01" to "08" at 1 to 8, and "1a"
        ' to "5a" at 9 to 13. This list is added outside any Select, so the channel column is
        ' filled even for an unmatched culture. Its cell values stay valid after any switch.
        Column信道.Items.AddRange(New Object() {" ",
                                                "01", "02", "03", "04", "05", "06", "07",
                                                "08", "1a", "2a", "3a", "4a", "5a"})
        ' The signalling column's header text comes from Form1's resources here, while its item
        ' texts come from the literals below. A translation change for the items has to be made in
        ' this method, not in the resource files.
        resources.ApplyResources(Column信令, "Column信令")
        ' The signalling list is rebuilt from scratch for every language, and no items from the
        ' old list are kept.
        Column信令.Items.Clear()
        ' Unlike the tone columns, nothing is copied out before the Clear. Any item added to this
        ' column at run time is gone after a language switch, and with an unmatched culture the
        ' column is left with no items at all.
        Select Case publicva.Language
            ' This list has 263 items, the same length as the full tone lists: 51 items up to
            ' 254.1 at index 50, then the same 212 D codes. D023I is therefore at 157 and D754I at
            ' 262 here too, so the D codes share their positions with the tone columns.
            Case "zh-CHS"
                ' The order is: the off word, "01" to "38" at indices 1 to 38, twelve numeric tone
                ' values at 39 to 50, then the D codes in the same order as in the tone columns.
                ' That puts D023N at index 51 in all three lists.
                Column信令.Items.AddRange(New Object() {"关",
                                                        "01", "02", "03", "04", "05", "06", "07",
                                                        "08", "09", "10", "11", "12", "13", "14",
                                                        "15", "16", "17", "18", "19", "20", "21",
                                                        "22", "23", "24", "25", "26", "27", "28",
                                                        "29", "30", "31", "32", "33", "34", "35",
                                                        "36", "37", "38", "69.3", "159.8", "165.5",
                                                        "171.3", "177.3", "183.5", "189.9", "196.6",
                                                        "199.5", "206.5", "229.1", "254.1", "D023N",
                                                        "D025N", "D026N", "D031N", "D032N", "D036N",
                                                        "D043N", "D047N", "D050N", "D051N", "D053N",
                                                        "D054N", "D065N", "D071N", "D072N", "D073N",
                                                        "D074N", "D114N", "D115N", "D116N", "D122N",
                                                        "D125N", "D131N", "D132N", "D134N", "D143N",
                                                        "D145N", "D152N", "D155N", "D156N", "D162N",
                                                        "D165N", "D172N", "D174N", "D205N", "D212N",
                                                        "D223N", "D225N", "D226N", "D243N", "D244N",
                                                        "D245N", "D246N", "D251N", "D252N", "D255N",
                                                        "D261N", "D263N", "D265N", "D266N", "D271N",
                                                        "D274N", "D306N", "D311N", "D315N", "D325N",
                                                        "D331N", "D332N", "D343N", "D346N", "D351N",
                                                        "D356N", "D364N", "D365N", "D371N", "D411N",
                                                        "D412N", "D413N", "D423N", "D431N", "D432N",
                                                        "D445N", "D446N", "D452N", "D454N", "D455N",
                                                        "D462N", "D464N", "D465N", "D466N", "D503N",
                                                        "D506N", "D516N", "D523N", "D526N", "D532N",
                                                        "D546N", "D565N", "D606N", "D612N", "D624N",
                                                        "D627N", "D631N", "D632N", "D645N", "D654N",
                                                        "D662N", "D664N", "D703N", "D712N", "D723N",
                                                        "D731N", "D732N", "D734N", "D743N", "D754N",
                                                        "D023I", "D025I", "D026I", "D031I", "D032I",
                                                        "D036I", "D043I", "D047I", "D050I", "D051I",
                                                        "D053I", "D054I", "D065I", "D071I", "D072I",
                                                        "D073I", "D074I", "D114I", "D115I", "D116I",
                                                        "D122I", "D125I", "D131I", "D132I", "D134I",
                                                        "D143I", "D145I", "D152I", "D155I", "D156I",
                                                        "D162I", "D165I", "D172I", "D174I", "D205I",
                                                        "D212I", "D223I", "D225I", "D226I", "D243I",
                                                        "D244I", "D245I", "D246I", "D251I", "D252I",
                                                        "D255I", "D261I", "D263I", "D265I", "D266I",
                                                        "D271I", "D274I", "D306I", "D311I", "D315I",
                                                        "D325I", "D331I", "D332I", "D343I", "D346I",
                                                        "D351I", "D356I", "D364I", "D365I", "D371I",
                                                        "D411I", "D412I", "D413I", "D423I", "D431I",
                                                        "D432I", "D445I", "D446I", "D452I", "D454I",
                                                        "D455I", "D462I", "D464I", "D465I", "D466I",
                                                        "D503I", "D506I", "D516I", "D523I", "D526I",
                                                        "D532I", "D546I", "D565I", "D606I", "D612I",
                                                        "D624I", "D627I", "D631I", "D632I", "D645I",
                                                        "D654I", "D662I", "D664I", "D703I", "D712I",
                                                        "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
            ' Only the off word at index 0 differs from the zh-CHS array. Indices 1 to 262 hold
            ' the same texts in all three signalling arrays.
            Case "en"
                Column信令.Items.AddRange(New Object() {"OFF",
                                                        "01", "02", "03", "04", "05", "06", "07",
                                                        "08", "09", "10", "11", "12", "13", "14",
                                                        "15", "16", "17", "18", "19", "20", "21",
                                                        "22", "23", "24", "25", "26", "27", "28",
                                                        "29", "30", "31", "32", "33", "34", "35",
                                                        "36", "37", "38", "69.3", "159.8", "165.5",
                                                        "171.3", "177.3", "183.5", "189.9", "196.6",
                                                        "199.5", "206.5", "229.1", "254.1", "D023N",
                                                        "D025N", "D026N", "D031N", "D032N", "D036N",
                                                        "D043N", "D047N", "D050N", "D051N", "D053N",
                                                        "D054N", "D065N", "D071N", "D072N", "D073N",
                                                        "D074N", "D114N", "D115N", "D116N", "D122N",
                                                        "D125N", "D131N", "D132N", "D134N", "D143N",
                                                        "D145N", "D152N", "D155N", "D156N", "D162N",
                                                        "D165N", "D172N", "D174N", "D205N", "D212N",
                                                        "D223N", "D225N", "D226N", "D243N", "D244N",
                                                        "D245N", "D246N", "D251N", "D252N", "D255N",
                                                        "D261N", "D263N", "D265N", "D266N", "D271N",
                                                        "D274N", "D306N", "D311N", "D315N", "D325N",
                                                        "D331N", "D332N", "D343N", "D346N", "D351N",
                                                        "D356N", "D364N", "D365N", "D371N", "D411N",
                                                        "D412N", "D413N", "D423N", "D431N", "D432N",
                                                        "D445N", "D446N", "D452N", "D454N", "D455N",
                                                        "D462N", "D464N", "D465N", "D466N", "D503N",
                                                        "D506N", "D516N", "D523N", "D526N", "D532N",
                                                        "D546N", "D565N", "D606N", "D612N", "D624N",
                                                        "D627N", "D631N", "D632N", "D645N", "D654N",
                                                        "D662N", "D664N", "D703N", "D712N", "D723N",
                                                        "D731N", "D732N", "D734N", "D743N", "D754N",
                                                        "D023I", "D025I", "D026I", "D031I", "D032I",
                                                        "D036I", "D043I", "D047I", "D050I", "D051I",
                                                        "D053I", "D054I", "D065I", "D071I", "D072I",
                                                        "D073I", "D074I", "D114I", "D115I", "D116I",
                                                        "D122I", "D125I", "D131I", "D132I", "D134I",
                                                        "D143I", "D145I", "D152I", "D155I", "D156I",
                                                        "D162I", "D165I", "D172I", "D174I", "D205I",
                                                        "D212I", "D223I", "D225I", "D226I", "D243I",
                                                        "D244I", "D245I", "D246I", "D251I", "D252I",
                                                        "D255I", "D261I", "D263I", "D265I", "D266I",
                                                        "D271I", "D274I", "D306I", "D311I", "D315I",
                                                        "D325I", "D331I", "D332I", "D343I", "D346I",
                                                        "D351I", "D356I", "D364I", "D365I", "D371I",
                                                        "D411I", "D412I", "D413I", "D423I", "D431I",
                                                        "D432I", "D445I", "D446I", "D452I", "D454I",
                                                        "D455I", "D462I", "D464I", "D465I", "D466I",
                                                        "D503I", "D506I", "D516I", "D523I", "D526I",
                                                        "D532I", "D546I", "D565I", "D606I", "D612I",
                                                        "D624I", "D627I", "D631I", "D632I", "D645I",
                                                        "D654I", "D662I", "D664I", "D703I", "D712I",
                                                        "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
            Case "zh-CHT"
                ' 關 at index 0 is the only item that differs from zh-CHS. The numbered entries and
                ' the twelve tone values are the same in all three arrays, for example "07" at
                ' index 7, 69.3 at 39 and 254.1 at 50.
                Column信令.Items.AddRange(New Object() {"關",
                                                        "01", "02", "03", "04", "05", "06", "07",
                                                        "08", "09", "10", "11", "12", "13", "14",
                                                        "15", "16", "17", "18", "19", "20", "21",
                                                        "22", "23", "24", "25", "26", "27", "28",
                                                        "29", "30", "31", "32", "33", "34", "35",
                                                        "36", "37", "38", "69.3", "159.8", "165.5",
                                                        "171.3", "177.3", "183.5", "189.9", "196.6",
                                                        "199.5", "206.5", "229.1", "254.1", "D023N",
                                                        "D025N", "D026N", "D031N", "D032N", "D036N",
                                                        "D043N", "D047N", "D050N", "D051N", "D053N",
                                                        "D054N", "D065N", "D071N", "D072N", "D073N",
                                                        "D074N", "D114N", "D115N", "D116N", "D122N",
                                                        "D125N", "D131N", "D132N", "D134N", "D143N",
                                                        "D145N", "D152N", "D155N", "D156N", "D162N",
                                                        "D165N", "D172N", "D174N", "D205N", "D212N",
                                                        "D223N", "D225N", "D226N", "D243N", "D244N",
                                                        "D245N", "D246N", "D251N", "D252N", "D255N",
                                                        "D261N", "D263N", "D265N", "D266N", "D271N",
                                                        "D274N", "D306N", "D311N", "D315N", "D325N",
                                                        "D331N", "D332N", "D343N", "D346N", "D351N",
                                                        "D356N", "D364N", "D365N", "D371N", "D411N",
                                                        "D412N", "D413N", "D423N", "D431N", "D432N",
                                                        "D445N", "D446N", "D452N", "D454N", "D455N",
                                                        "D462N", "D464N", "D465N", "D466N", "D503N",
                                                        "D506N", "D516N", "D523N", "D526N", "D532N",
                                                        "D546N", "D565N", "D606N", "D612N", "D624N",
                                                        "D627N", "D631N", "D632N", "D645N", "D654N",
                                                        "D662N", "D664N", "D703N", "D712N", "D723N",
                                                        "D731N", "D732N", "D734N", "D743N", "D754N",
                                                        "D023I", "D025I", "D026I", "D031I", "D032I",
                                                        "D036I", "D043I", "D047I", "D050I", "D051I",
                                                        "D053I", "D054I", "D065I", "D071I", "D072I",
                                                        "D073I", "D074I", "D114I", "D115I", "D116I",
                                                        "D122I", "D125I", "D131I", "D132I", "D134I",
                                                        "D143I", "D145I", "D152I", "D155I", "D156I",
                                                        "D162I", "D165I", "D172I", "D174I", "D205I",
                                                        "D212I", "D223I", "D225I", "D226I", "D243I",
                                                        "D244I", "D245I", "D246I", "D251I", "D252I",
                                                        "D255I", "D261I", "D263I", "D265I", "D266I",
                                                        "D271I", "D274I", "D306I", "D311I", "D315I",
                                                        "D325I", "D331I", "D332I", "D343I", "D346I",
                                                        "D351I", "D356I", "D364I", "D365I", "D371I",
                                                        "D411I", "D412I", "D413I", "D423I", "D431I",
                                                        "D432I", "D445I", "D446I", "D452I", "D454I",
                                                        "D455I", "D462I", "D464I", "D465I", "D466I",
                                                        "D503I", "D506I", "D516I", "D523I", "D526I",
                                                        "D532I", "D546I", "D565I", "D606I", "D612I",
                                                        "D624I", "D627I", "D631I", "D632I", "D645I",
                                                        "D654I", "D662I", "D664I", "D703I", "D712I",
                                                        "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        End Select

        resources.ApplyResources(Column宽窄带, "Column宽窄带")
        ' The band list is cleared without keeping anything, so a culture that matches no case
        ' below leaves the band column with no items until a later call with a matching culture.
        Column宽窄带.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ' Wide comes before narrow in every language, so a position means the same choice
                ' whichever language is active.
                Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
            ' English puts Wide at index 0 and Narrow at index 1, matching the two Chinese lists
            ' position for position.
            Case "en"
                Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
            ' 寬帶 and 窄帶 differ in script from the zh-CHS texts 宽带 and 窄带. A band cell that held
            ' the simplified text keeps it after a switch to zh-CHT, where that text is no longer
            ' in the list, even though the position it stood for is unchanged.
            Case "zh-CHT"
                Column宽窄带.Items.AddRange(New Object() {"寬帶", "窄帶"})
        End Select

        ' In this list and the next three on/off lists, on comes before off. The tone and
        ' signalling lists put the off word first instead.
        resources.ApplyResources(Column繁忙禁发, "Column繁忙禁发")
        ' The busy lockout list is rebuilt from scratch, like the band list. In English ON is at
        ' index 0 and OFF at index 1.
        Column繁忙禁发.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ' 开启 is at index 0 and 关闭 at index 1. 关闭 is a different text from the single 关
                ' used as the off word in the tone and signalling lists, so on/off columns and
                ' code columns never share their off item.
                Column繁忙禁发.Items.AddRange(New Object() {"开启", "关闭"})
            Case "en"
                Column繁忙禁发.Items.AddRange(New Object() {"ON", "OFF"})
            Case "zh-CHT"
                ' 開啟 and 關閉 both differ from the zh-CHS pair, so every stored on/off value changes
                ' its text between the two Chinese cultures, and none of them carries over as a
                ' matching item.
                Column繁忙禁发.Items.AddRange(New Object() {"開啟", "關閉"})
        End Select

        resources.ApplyResources(Column扫描添加, "Column扫描添加")
        Column扫描添加.Items.Clear()
        ' Scan add and delete are at indices 0 and 1 in every case below, and the column is left
        ' empty for an unmatched culture.
        Select Case publicva.Language
            Case "zh-CHS"
                ' Add comes before delete in every language.
                Column扫描添加.Items.AddRange(New Object() {"添加", "删除"})
            Case "en"
                ' "Del" is the English text at index 1, and cells holding it match only while the
                ' English list is loaded.
                Column扫描添加.Items.AddRange(New Object() {"Add", "Del"})
            Case "zh-CHT"
                ' zh-CHT shares 添加 with zh-CHS and differs only in 刪除 against 删除. After a switch
                ' between the two Chinese cultures, add cells still match their list while delete
                ' cells do not.
                Column扫描添加.Items.AddRange(New Object() {"添加", "刪除"})
        End Select

        resources.ApplyResources(Column发射功率, "Column发射功率")
        Column发射功率.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ' The order is low, high, middle in every language, not ascending. Keep the three
                ' lists in this same order.
                Column发射功率.Items.AddRange(New Object() {"低", "高", "中"})
            Case "en"
                ' The English texts are placed by position as in the Chinese lists: Low at 0,
                ' Hight at 1 and Middle at 2, each used exactly as written.
                Column发射功率.Items.AddRange(New Object() {"Low", "Hight", "Middle"})
            Case "zh-CHT"
                ' This array is identical to the zh-CHS one, so power cells keep a matching value
                ' across a switch between the two Chinese cultures. Only a switch to or from
                ' English changes their text.
                Column发射功率.Items.AddRange(New Object() {"低", "高", "中"})
        End Select

        resources.ApplyResources(ColumnDTMF, "ColumnDTMF")
        ' DTMF uses the same on/off shape as the busy lockout list: on at index 0 and off at index
        ' 1, with identical texts per culture.
        ColumnDTMF.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ColumnDTMF.Items.AddRange(New Object() {"开启", "关闭"})
            Case "en"
                ColumnDTMF.Items.AddRange(New Object() {"ON", "OFF"})
            Case "zh-CHT"
                ColumnDTMF.Items.AddRange(New Object() {"開啟", "關閉"})
        End Select

        resources.ApplyResources(Column扰频, "Column扰频")
        ' Scrambling uses the same three on/off arrays as the busy lockout and DTMF lists. A
        ' change to one language's on or off word has to be repeated in all four lists to keep
        ' them alike.
        Column扰频.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column扰频.Items.AddRange(New Object() {"开启", "关闭"})
            Case "en"
                Column扰频.Items.AddRange(New Object() {"ON", "OFF"})
            Case "zh-CHT"
                Column扰频.Items.AddRange(New Object() {"開啟", "關閉"})
        End Select

        resources.ApplyResources(Column压扩, "Column压扩")
        ' Companding is the fourth list with this on/off shape, and like the others it is left
        ' empty when the culture matches no case.
        Column压扩.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                Column压扩.Items.AddRange(New Object() {"开启", "关闭"})
            Case "en"
                Column压扩.Items.AddRange(New Object() {"ON", "OFF"})
            Case "zh-CHT"
                Column压扩.Items.AddRange(New Object() {"開啟", "關閉"})
        End Select

        resources.ApplyResources(Column静噪模式, "Column静噪模式")
        ' The squelch list has five entries at indices 0 to 4, and each culture fills all five in
        ' the same order.
        Column静噪模式.Items.Clear()
        Select Case publicva.Language
            Case "zh-CHS"
                ' The five modes are in the same order in each language: carrier, DTMF, CTC/DCS,
                ' DTMF and CTC/DCS, DTMF or CTC/DCS.
                Column静噪模式.Items.AddRange(New Object() {"载波", "DTMF", "亚音频", "DTMF与亚音频", "DTMF或亚音频"})
            Case "en"
                ' Index 1 is "DTMF" in every culture, so a cell at that position keeps a matching
                ' value across any switch among the three. The other four texts change with the
                ' culture.
                Column静噪模式.Items.AddRange(New Object() {"Carrier", "DTMF", "CTC/DCS", "DTMF AND CTC/DCS", "DTMF OR CTC/DCS"})
            Case "zh-CHT"
                ' 載波 and 亞音頻 differ from the zh-CHS forms 载波 and 亚音频, and indices 3 and 4 are
                ' built from 亞音頻. Apart from "DTMF" at index 1, no squelch text matches across the
                ' two Chinese cultures.
                Column静噪模式.Items.AddRange(New Object() {"載波", "DTMF", "亞音頻", "DTMF與亞音頻", "DTMF或亞音頻"})
        End Select

        ' The corner header texts are set directly in code, after the resources above, so these
        ' are the texts that show.
        Select Case publicva.Language
            ' With an unmatched culture this Select assigns nothing, so both corner headers keep
            ' the texts they had before the call. This differs from the item lists above, which
            ' are left empty in that case.
            Case "zh-CHS"
                DataGridView1.TopLeftHeaderCell.Value = "信道"
                ' 序号 is the simplified form and zh-CHT writes 序號, so grid 2's corner text is the
                ' only one that differs between the two Chinese branches. Grid 1 shows 信道 in both.
                DataGridView2.TopLeftHeaderCell.Value = "序号"
            Case "en"
                ' English uses the short forms CH for grid 1 and NO for grid 2.
                DataGridView1.TopLeftHeaderCell.Value = "CH"
                DataGridView2.TopLeftHeaderCell.Value = "NO"
            Case "zh-CHT"
                DataGridView1.TopLeftHeaderCell.Value = "信道"
                DataGridView2.TopLeftHeaderCell.Value = "序號"
        End Select


        ' Form1's manager is replaced here, so every Form1 column has to be localized above this
        ' line. Each dialog needs a manager built from its own type to find its own resources.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(读频提示框))
        ' Accessing My.Forms creates the default instance if there is none, so the dialog is
        ' localized even before it has been shown.
        resources.ApplyResources(My.Forms.读频提示框, "$this")
        ' ApplyResouce gets the dialog's own manager, not Form1's. A manager built for Form1 would
        ' look in Form1's resources instead of the dialog's.
        ApplyResouce(My.Forms.读频提示框, resources)

        ' The read dialog's manager is replaced here. Each dialog is localized with the manager
        ' built just before it, so the three blocks can be reordered as wholes, but the lines
        ' inside a block cannot be split across blocks.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(写频提示框))
        ' "$this" again addresses the form itself, here the write dialog's default instance from
        ' My.Forms.
        resources.ApplyResources(My.Forms.写频提示框, "$this")
        ApplyResouce(My.Forms.写频提示框, resources)

        ' The About box's manager is the last one created, and resources still refers to it when
        ' the method ends.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox关于))
        resources.ApplyResources(My.Forms.AboutBox关于, "$this")
        ApplyResouce(My.Forms.AboutBox关于, resources)
        ' These two values are assigned after the About box's resources are applied, so they win
        ' over anything the resource files set for them.
        My.Forms.AboutBox关于.LogoPictureBox.Image = My.Resources._323
        ' The version text is a fixed literal and is the same in every language.
        My.Forms.AboutBox关于.LabelVersion.Text = "V 1.0.4"
        ' Mono redraws the column headers only when the grid is invalidated.
        DataGridView1.Invalidate()
    End Sub
End Class
