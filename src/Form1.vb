''' <summary>
''' Main window of the converter. The conversion is a fixed lookup from input text to output text;
''' no arithmetic is done on the input, so it is never parsed and cannot raise a format or overflow
''' error.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Writes the eight-bit binary form of the decimal text in TextBox1 into TextBox2, as the high
    ''' four bits, one space, then the low four bits. The table covers 0 through 255 and nothing
    ''' else. Every If is tested on each click because none is an ElseIf. The 256 keys are all
    ''' different, so at most one branch writes TextBox2, and the order of the blocks does not
    ''' change the result.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The match is on the exact text, not on a parsed number. "07", " 7", "+7", or "7"
        ' followed by a line break fit no branch; TextBox1 is multiline, so pressing Enter adds a
        ' line break. Empty text, letters and values above 255 fit no branch either, and TextBox2
        ' is emptied first so that it then stays empty rather than showing the previous result.
        TextBox2.Text = ""
        ' Each of the 256 tests reads TextBox1.Text again. Nothing in this method writes TextBox1,
        ' so all the tests see the same text. The only writes go to TextBox2, and after the clear
        ' above at most one more write can happen.
        If TextBox1.Text = "0" Then
            ' Every result keeps all eight digits, zeros on the left included, so 0 shows as two
            ' groups of zeros rather than a single 0.
            TextBox2.Text = "0000 0000"
        End If
        ' When changing an entry, the key and the binary string must name the same number; nothing
        ' checks one against the other.
        If TextBox1.Text = "1" Then
            ' The output places count from the right as 1, 2, 4 and 8 in the low group and as 16,
            ' 32, 64 and 128 in the high group. So 1 sets only the rightmost digit, and every
            ' value in the table is the sum of the places that hold a 1.
            TextBox2.Text = "0000 0001"
        End If
        ' 2 moves the single one to the second place from the right. Doubling a value shifts its
        ' ones one place to the left, as the run 1, 2, 4, 8 shows.
        If TextBox1.Text = "2" Then
            TextBox2.Text = "0000 0010"
        End If
        If TextBox1.Text = "3" Then
            TextBox2.Text = "0000 0011"
        End If
        ' 4 = 0100 is the third place alone. The next entry, 5 = 4 + 1, sets that place and the
        ' ones place, giving 0101.
        If TextBox1.Text = "4" Then
            TextBox2.Text = "0000 0100"
        End If
        If TextBox1.Text = "5" Then
            TextBox2.Text = "0000 0101"
        End If
        If TextBox1.Text = "6" Then
            TextBox2.Text = "0000 0110"
        End If
        If TextBox1.Text = "7" Then
            TextBox2.Text = "0000 0111"
        End If
        ' 8 is the highest place of the low group, 1000. The entries 9 through 15 add 1 through 7
        ' on top of it, so all their low groups start with 1.
        If TextBox1.Text = "8" Then
            TextBox2.Text = "0000 1000"
        End If
        If TextBox1.Text = "9" Then
            TextBox2.Text = "0000 1001"
        End If
        ' 10 is the first key of two characters, like every key up to 99. It is 8 + 2, which sets
        ' the fourth and second places from the right: 1010.
        If TextBox1.Text = "10" Then
            TextBox2.Text = "0000 1010"
        End If
        If TextBox1.Text = "11" Then
            TextBox2.Text = "0000 1011"
        End If
        If TextBox1.Text = "12" Then
            TextBox2.Text = "0000 1100"
        End If
        If TextBox1.Text = "13" Then
            TextBox2.Text = "0000 1101"
        End If
        If TextBox1.Text = "14" Then
            TextBox2.Text = "0000 1110"
        End If
        ' 15 = 8 + 4 + 2 + 1 is the largest value a single group of four digits can hold, so its
        ' low group is all ones and its high group is still empty.
        If TextBox1.Text = "15" Then
            TextBox2.Text = "0000 1111"
        End If
        ' 16 is the first value whose high group is not 0000. Each step of 16 adds one to the high
        ' group and starts the low group again at 0000.
        If TextBox1.Text = "16" Then
            TextBox2.Text = "0001 0000"
        End If
        If TextBox1.Text = "17" Then
            TextBox2.Text = "0001 0001"
        End If
        If TextBox1.Text = "18" Then
            TextBox2.Text = "0001 0010"
        End If
        If TextBox1.Text = "19" Then
            TextBox2.Text = "0001 0011"
        End If
        If TextBox1.Text = "20" Then
            TextBox2.Text = "0001 0100"
        End If
        If TextBox1.Text = "21" Then
            TextBox2.Text = "0001 0101"
        End If
        If TextBox1.Text = "22" Then
            TextBox2.Text = "0001 0110"
        End If
        If TextBox1.Text = "23" Then
            TextBox2.Text = "0001 0111"
        End If
        ' 24 = 16 + 8 gives high group 0001 and low group 1000. It is the same low group as 8,
        ' because 24 and 8 differ by exactly 16.
        If TextBox1.Text = "24" Then
            TextBox2.Text = "0001 1000"
        End If
        If TextBox1.Text = "25" Then
            TextBox2.Text = "0001 1001"
        End If
        If TextBox1.Text = "26" Then
            TextBox2.Text = "0001 1010"
        End If
        If TextBox1.Text = "27" Then
            TextBox2.Text = "0001 1011"
        End If
        If TextBox1.Text = "28" Then
            TextBox2.Text = "0001 1100"
        End If
        If TextBox1.Text = "29" Then
            TextBox2.Text = "0001 1101"
        End If
        If TextBox1.Text = "30" Then
            TextBox2.Text = "0001 1110"
        End If
        If TextBox1.Text = "31" Then
            TextBox2.Text = "0001 1111"
        End If
        ' 32 = 2 × 16, so the high group holds 2 = 0010 and the low group is empty, giving 0010
        ' 0000.
        If TextBox1.Text = "32" Then
            TextBox2.Text = "0010 0000"
        End If
        If TextBox1.Text = "33" Then
            TextBox2.Text = "0010 0001"
        End If
        If TextBox1.Text = "34" Then
            TextBox2.Text = "0010 0010"
        End If
        If TextBox1.Text = "35" Then
            TextBox2.Text = "0010 0011"
        End If
        If TextBox1.Text = "36" Then
            TextBox2.Text = "0010 0100"
        End If
        If TextBox1.Text = "37" Then
            TextBox2.Text = "0010 0101"
        End If
        If TextBox1.Text = "38" Then
            TextBox2.Text = "0010 0110"
        End If
        If TextBox1.Text = "39" Then
            TextBox2.Text = "0010 0111"
        End If
        If TextBox1.Text = "40" Then
            TextBox2.Text = "0010 1000"
        End If
        If TextBox1.Text = "41" Then
            TextBox2.Text = "0010 1001"
        End If
        If TextBox1.Text = "42" Then
            TextBox2.Text = "0010 1010"
        End If
        If TextBox1.Text = "43" Then
            TextBox2.Text = "0010 1011"
        End If
        If TextBox1.Text = "44" Then
            TextBox2.Text = "0010 1100"
        End If
        If TextBox1.Text = "45" Then
            TextBox2.Text = "0010 1101"
        End If
        If TextBox1.Text = "46" Then
            TextBox2.Text = "0010 1110"
        End If
        If TextBox1.Text = "47" Then
            TextBox2.Text = "0010 1111"
        End If
        ' 48 = 3 × 16 + 0 gives high group 0011 and low group 0000. For any key n in the table,
        ' the high group is n \ 16 and the low group is n Mod 16, each written as four binary
        ' digits.
        If TextBox1.Text = "48" Then
            TextBox2.Text = "0011 0000"
        End If
        If TextBox1.Text = "49" Then
            TextBox2.Text = "0011 0001"
        End If
        ' 50 = 3 × 16 + 2 keeps the high group of 48 and puts 2 = 0010 in the low group. In
        ' places, 50 = 32 + 16 + 2.
        If TextBox1.Text = "50" Then
            TextBox2.Text = "0011 0010"
        End If
        If TextBox1.Text = "51" Then
            TextBox2.Text = "0011 0011"
        End If
        If TextBox1.Text = "52" Then
            TextBox2.Text = "0011 0100"
        End If
        If TextBox1.Text = "53" Then
            TextBox2.Text = "0011 0101"
        End If
        If TextBox1.Text = "54" Then
            TextBox2.Text = "0011 0110"
        End If
        If TextBox1.Text = "55" Then
            TextBox2.Text = "0011 0111"
        End If
        If TextBox1.Text = "56" Then
            TextBox2.Text = "0011 1000"
        End If
        If TextBox1.Text = "57" Then
            TextBox2.Text = "0011 1001"
        End If
        If TextBox1.Text = "58" Then
            TextBox2.Text = "0011 1010"
        End If
        If TextBox1.Text = "59" Then
            TextBox2.Text = "0011 1011"
        End If
        If TextBox1.Text = "60" Then
            TextBox2.Text = "0011 1100"
        End If
        If TextBox1.Text = "61" Then
            TextBox2.Text = "0011 1101"
        End If
        If TextBox1.Text = "62" Then
            TextBox2.Text = "0011 1110"
        End If
        If TextBox1.Text = "63" Then
            TextBox2.Text = "0011 1111"
        End If
        ' 64 = 4 × 16 is the third place of the high group alone, 0100 0000. Adding 64 to any
        ' value below 64 changes only that one digit, as the next entry shows with 65 = 64 + 1
        ' giving 0100 0001.
        If TextBox1.Text = "64" Then
            TextBox2.Text = "0100 0000"
        End If
        If TextBox1.Text = "65" Then
            TextBox2.Text = "0100 0001"
        End If
        If TextBox1.Text = "66" Then
            TextBox2.Text = "0100 0010"
        End If
        If TextBox1.Text = "67" Then
            TextBox2.Text = "0100 0011"
        End If
        If TextBox1.Text = "68" Then
            TextBox2.Text = "0100 0100"
        End If
        If TextBox1.Text = "69" Then
            TextBox2.Text = "0100 0101"
        End If
        If TextBox1.Text = "70" Then
            TextBox2.Text = "0100 0110"
        End If
        If TextBox1.Text = "71" Then
            TextBox2.Text = "0100 0111"
        End If
        If TextBox1.Text = "72" Then
            TextBox2.Text = "0100 1000"
        End If
        ' 73 = 64 + 8 + 1 = 4 × 16 + 9, so the high group is 0100 and the low group is 9 = 1001.
        If TextBox1.Text = "73" Then
            TextBox2.Text = "0100 1001"
        End If
        If TextBox1.Text = "74" Then
            TextBox2.Text = "0100 1010"
        End If
        If TextBox1.Text = "75" Then
            TextBox2.Text = "0100 1011"
        End If
        If TextBox1.Text = "76" Then
            TextBox2.Text = "0100 1100"
        End If
        If TextBox1.Text = "77" Then
            TextBox2.Text = "0100 1101"
        End If
        If TextBox1.Text = "78" Then
            TextBox2.Text = "0100 1110"
        End If
        If TextBox1.Text = "79" Then
            TextBox2.Text = "0100 1111"
        End If
        If TextBox1.Text = "80" Then
            TextBox2.Text = "0101 0000"
        End If
        If TextBox1.Text = "81" Then
            TextBox2.Text = "0101 0001"
        End If
        If TextBox1.Text = "82" Then
            TextBox2.Text = "0101 0010"
        End If
        If TextBox1.Text = "83" Then
            TextBox2.Text = "0101 0011"
        End If
        If TextBox1.Text = "84" Then
            TextBox2.Text = "0101 0100"
        End If
        ' 85 = 5 × 16 + 5 = 64 + 16 + 4 + 1 gives 0101 in both groups. Its ones fall exactly where
        ' 170 has zeros, and 85 + 170 = 255.
        If TextBox1.Text = "85" Then
            TextBox2.Text = "0101 0101"
        End If
        If TextBox1.Text = "86" Then
            TextBox2.Text = "0101 0110"
        End If
        If TextBox1.Text = "87" Then
            TextBox2.Text = "0101 0111"
        End If
        If TextBox1.Text = "88" Then
            TextBox2.Text = "0101 1000"
        End If
        If TextBox1.Text = "89" Then
            TextBox2.Text = "0101 1001"
        End If
        If TextBox1.Text = "90" Then
            TextBox2.Text = "0101 1010"
        End If
        If TextBox1.Text = "91" Then
            TextBox2.Text = "0101 1011"
        End If
        If TextBox1.Text = "92" Then
            TextBox2.Text = "0101 1100"
        End If
        If TextBox1.Text = "93" Then
            TextBox2.Text = "0101 1101"
        End If
        If TextBox1.Text = "94" Then
            TextBox2.Text = "0101 1110"
        End If
        If TextBox1.Text = "95" Then
            TextBox2.Text = "0101 1111"
        End If
        ' 96 = 6 × 16 = 64 + 32 gives 0110 0000.
        If TextBox1.Text = "96" Then
            TextBox2.Text = "0110 0000"
        End If
        If TextBox1.Text = "97" Then
            TextBox2.Text = "0110 0001"
        End If
        If TextBox1.Text = "98" Then
            TextBox2.Text = "0110 0010"
        End If
        If TextBox1.Text = "99" Then
            TextBox2.Text = "0110 0011"
        End If
        ' 100 is the first key of three characters. Equality compares whole strings, so the text
        ' "100" never matches the key "10" and "10" never matches "100"; each key is found only by
        ' its full text. 100 = 6 × 16 + 4, giving 0110 0100.
        If TextBox1.Text = "100" Then
            TextBox2.Text = "0110 0100"
        End If
        If TextBox1.Text = "101" Then
            TextBox2.Text = "0110 0101"
        End If
        If TextBox1.Text = "102" Then
            TextBox2.Text = "0110 0110"
        End If
        If TextBox1.Text = "103" Then
            TextBox2.Text = "0110 0111"
        End If
        If TextBox1.Text = "104" Then
            TextBox2.Text = "0110 1000"
        End If
        If TextBox1.Text = "105" Then
            TextBox2.Text = "0110 1001"
        End If
        If TextBox1.Text = "106" Then
            TextBox2.Text = "0110 1010"
        End If
        If TextBox1.Text = "107" Then
            TextBox2.Text = "0110 1011"
        End If
        If TextBox1.Text = "108" Then
            TextBox2.Text = "0110 1100"
        End If
        If TextBox1.Text = "109" Then
            TextBox2.Text = "0110 1101"
        End If
        If TextBox1.Text = "110" Then
            TextBox2.Text = "0110 1110"
        End If
        If TextBox1.Text = "111" Then
            TextBox2.Text = "0110 1111"
        End If
        If TextBox1.Text = "112" Then
            TextBox2.Text = "0111 0000"
        End If
        If TextBox1.Text = "113" Then
            TextBox2.Text = "0111 0001"
        End If
        If TextBox1.Text = "114" Then
            TextBox2.Text = "0111 0010"
        End If
        If TextBox1.Text = "115" Then
            TextBox2.Text = "0111 0011"
        End If
        If TextBox1.Text = "116" Then
            TextBox2.Text = "0111 0100"
        End If
        If TextBox1.Text = "117" Then
            TextBox2.Text = "0111 0101"
        End If
        If TextBox1.Text = "118" Then
            TextBox2.Text = "0111 0110"
        End If
        If TextBox1.Text = "119" Then
            TextBox2.Text = "0111 0111"
        End If
        ' 120 = 7 × 16 + 8 = 64 + 32 + 16 + 8, so the high group is 0111 and the low group is
        ' 1000.
        If TextBox1.Text = "120" Then
            TextBox2.Text = "0111 1000"
        End If
        If TextBox1.Text = "121" Then
            TextBox2.Text = "0111 1001"
        End If
        If TextBox1.Text = "122" Then
            TextBox2.Text = "0111 1010"
        End If
        If TextBox1.Text = "123" Then
            TextBox2.Text = "0111 1011"
        End If
        ' 124 = 7 × 16 + 12: the high group is 7 = 0111 and the low group is 12 = 1100. In places,
        ' 124 = 64 + 32 + 16 + 8 + 4.
        If TextBox1.Text = "124" Then
            TextBox2.Text = "0111 1100"
        End If
        If TextBox1.Text = "125" Then
            TextBox2.Text = "0111 1101"
        End If
        If TextBox1.Text = "126" Then
            TextBox2.Text = "0111 1110"
        End If
        ' 127 = 64 + 32 + 16 + 8 + 4 + 2 + 1 sets every place except the leftmost. Adding 1
        ' carries through all seven ones, so the next entry, 128, is a single one followed by
        ' seven zeros.
        If TextBox1.Text = "127" Then
            TextBox2.Text = "0111 1111"
        End If
        ' 128 is the first value with the leftmost bit set; every entry from here to 255 begins
        ' with 1.
        If TextBox1.Text = "128" Then
            TextBox2.Text = "1000 0000"
        End If
        If TextBox1.Text = "129" Then
            TextBox2.Text = "1000 0001"
        End If
        If TextBox1.Text = "130" Then
            TextBox2.Text = "1000 0010"
        End If
        If TextBox1.Text = "131" Then
            TextBox2.Text = "1000 0011"
        End If
        If TextBox1.Text = "132" Then
            TextBox2.Text = "1000 0100"
        End If
        If TextBox1.Text = "133" Then
            TextBox2.Text = "1000 0101"
        End If
        If TextBox1.Text = "134" Then
            TextBox2.Text = "1000 0110"
        End If
        If TextBox1.Text = "135" Then
            TextBox2.Text = "1000 0111"
        End If
        If TextBox1.Text = "136" Then
            TextBox2.Text = "1000 1000"
        End If
        If TextBox1.Text = "137" Then
            TextBox2.Text = "1000 1001"
        End If
        If TextBox1.Text = "138" Then
            TextBox2.Text = "1000 1010"
        End If
        If TextBox1.Text = "139" Then
            TextBox2.Text = "1000 1011"
        End If
        If TextBox1.Text = "140" Then
            TextBox2.Text = "1000 1100"
        End If
        If TextBox1.Text = "141" Then
            TextBox2.Text = "1000 1101"
        End If
        If TextBox1.Text = "142" Then
            TextBox2.Text = "1000 1110"
        End If
        If TextBox1.Text = "143" Then
            TextBox2.Text = "1000 1111"
        End If
        ' 144 = 9 × 16 = 128 + 16 puts a one in the leftmost place of each group, giving 1001
        ' 0000.
        If TextBox1.Text = "144" Then
            TextBox2.Text = "1001 0000"
        End If
        If TextBox1.Text = "145" Then
            TextBox2.Text = "1001 0001"
        End If
        If TextBox1.Text = "146" Then
            TextBox2.Text = "1001 0010"
        End If
        If TextBox1.Text = "147" Then
            TextBox2.Text = "1001 0011"
        End If
        If TextBox1.Text = "148" Then
            TextBox2.Text = "1001 0100"
        End If
        If TextBox1.Text = "149" Then
            TextBox2.Text = "1001 0101"
        End If
        If TextBox1.Text = "150" Then
            TextBox2.Text = "1001 0110"
        End If
        If TextBox1.Text = "151" Then
            TextBox2.Text = "1001 0111"
        End If
        ' 152 = 9 × 16 + 8 = 128 + 16 + 8, which gives 1001 1000.
        If TextBox1.Text = "152" Then
            TextBox2.Text = "1001 1000"
        End If
        If TextBox1.Text = "153" Then
            TextBox2.Text = "1001 1001"
        End If
        If TextBox1.Text = "154" Then
            TextBox2.Text = "1001 1010"
        End If
        If TextBox1.Text = "155" Then
            TextBox2.Text = "1001 1011"
        End If
        If TextBox1.Text = "156" Then
            TextBox2.Text = "1001 1100"
        End If
        If TextBox1.Text = "157" Then
            TextBox2.Text = "1001 1101"
        End If
        If TextBox1.Text = "158" Then
            TextBox2.Text = "1001 1110"
        End If
        If TextBox1.Text = "159" Then
            TextBox2.Text = "1001 1111"
        End If
        ' 160 = 10 × 16 = 128 + 32, so the high group is 1010 and the low group is 0000.
        If TextBox1.Text = "160" Then
            TextBox2.Text = "1010 0000"
        End If
        If TextBox1.Text = "161" Then
            TextBox2.Text = "1010 0001"
        End If
        If TextBox1.Text = "162" Then
            TextBox2.Text = "1010 0010"
        End If
        If TextBox1.Text = "163" Then
            TextBox2.Text = "1010 0011"
        End If
        If TextBox1.Text = "164" Then
            TextBox2.Text = "1010 0100"
        End If
        If TextBox1.Text = "165" Then
            TextBox2.Text = "1010 0101"
        End If
        If TextBox1.Text = "166" Then
            TextBox2.Text = "1010 0110"
        End If
        If TextBox1.Text = "167" Then
            TextBox2.Text = "1010 0111"
        End If
        If TextBox1.Text = "168" Then
            TextBox2.Text = "1010 1000"
        End If
        If TextBox1.Text = "169" Then
            TextBox2.Text = "1010 1001"
        End If
        ' 170 = 10 × 16 + 10 = 128 + 32 + 8 + 2 gives alternating digits, 1010, in both groups.
        If TextBox1.Text = "170" Then
            TextBox2.Text = "1010 1010"
        End If
        If TextBox1.Text = "171" Then
            TextBox2.Text = "1010 1011"
        End If
        ' Worked example: 172 = 10 × 16 + 12, so the high group is 10 = 1010 and the low group is
        ' 12 = 1100, giving "1010 1100". Equivalently 172 = 128 + 32 + 8 + 4, the places of its
        ' four ones.
        If TextBox1.Text = "172" Then
            TextBox2.Text = "1010 1100"
        End If
        If TextBox1.Text = "173" Then
            TextBox2.Text = "1010 1101"
        End If
        If TextBox1.Text = "174" Then
            TextBox2.Text = "1010 1110"
        End If
        If TextBox1.Text = "175" Then
            TextBox2.Text = "1010 1111"
        End If
        If TextBox1.Text = "176" Then
            TextBox2.Text = "1011 0000"
        End If
        If TextBox1.Text = "177" Then
            TextBox2.Text = "1011 0001"
        End If
        If TextBox1.Text = "178" Then
            TextBox2.Text = "1011 0010"
        End If
        If TextBox1.Text = "179" Then
            TextBox2.Text = "1011 0011"
        End If
        If TextBox1.Text = "180" Then
            TextBox2.Text = "1011 0100"
        End If
        If TextBox1.Text = "181" Then
            TextBox2.Text = "1011 0101"
        End If
        If TextBox1.Text = "182" Then
            TextBox2.Text = "1011 0110"
        End If
        If TextBox1.Text = "183" Then
            TextBox2.Text = "1011 0111"
        End If
        ' 184 = 11 × 16 + 8 = 128 + 32 + 16 + 8: high group 1011, low group 1000.
        If TextBox1.Text = "184" Then
            TextBox2.Text = "1011 1000"
        End If
        If TextBox1.Text = "185" Then
            TextBox2.Text = "1011 1001"
        End If
        If TextBox1.Text = "186" Then
            TextBox2.Text = "1011 1010"
        End If
        If TextBox1.Text = "187" Then
            TextBox2.Text = "1011 1011"
        End If
        If TextBox1.Text = "188" Then
            TextBox2.Text = "1011 1100"
        End If
        If TextBox1.Text = "189" Then
            TextBox2.Text = "1011 1101"
        End If
        If TextBox1.Text = "190" Then
            TextBox2.Text = "1011 1110"
        End If
        If TextBox1.Text = "191" Then
            TextBox2.Text = "1011 1111"
        End If
        ' 192 = 12 × 16 = 128 + 64 sets the two leftmost places and leaves all others clear: 1100
        ' 0000.
        If TextBox1.Text = "192" Then
            TextBox2.Text = "1100 0000"
        End If
        If TextBox1.Text = "193" Then
            TextBox2.Text = "1100 0001"
        End If
        If TextBox1.Text = "194" Then
            TextBox2.Text = "1100 0010"
        End If
        If TextBox1.Text = "195" Then
            TextBox2.Text = "1100 0011"
        End If
        If TextBox1.Text = "196" Then
            TextBox2.Text = "1100 0100"
        End If
        If TextBox1.Text = "197" Then
            TextBox2.Text = "1100 0101"
        End If
        If TextBox1.Text = "198" Then
            TextBox2.Text = "1100 0110"
        End If
        If TextBox1.Text = "199" Then
            TextBox2.Text = "1100 0111"
        End If
        If TextBox1.Text = "200" Then
            TextBox2.Text = "1100 1000"
        End If
        If TextBox1.Text = "201" Then
            TextBox2.Text = "1100 1001"
        End If
        If TextBox1.Text = "202" Then
            TextBox2.Text = "1100 1010"
        End If
        If TextBox1.Text = "203" Then
            TextBox2.Text = "1100 1011"
        End If
        ' 204 = 12 × 16 + 12 = 128 + 64 + 8 + 4 repeats 1100 in both groups.
        If TextBox1.Text = "204" Then
            TextBox2.Text = "1100 1100"
        End If
        If TextBox1.Text = "205" Then
            TextBox2.Text = "1100 1101"
        End If
        If TextBox1.Text = "206" Then
            TextBox2.Text = "1100 1110"
        End If
        If TextBox1.Text = "207" Then
            TextBox2.Text = "1100 1111"
        End If
        If TextBox1.Text = "208" Then
            TextBox2.Text = "1101 0000"
        End If
        If TextBox1.Text = "209" Then
            TextBox2.Text = "1101 0001"
        End If
        If TextBox1.Text = "210" Then
            TextBox2.Text = "1101 0010"
        End If
        If TextBox1.Text = "211" Then
            TextBox2.Text = "1101 0011"
        End If
        If TextBox1.Text = "212" Then
            TextBox2.Text = "1101 0100"
        End If
        If TextBox1.Text = "213" Then
            TextBox2.Text = "1101 0101"
        End If
        If TextBox1.Text = "214" Then
            TextBox2.Text = "1101 0110"
        End If
        If TextBox1.Text = "215" Then
            TextBox2.Text = "1101 0111"
        End If
        ' 216 = 13 × 16 + 8 = 128 + 64 + 16 + 8, giving 1101 1000.
        If TextBox1.Text = "216" Then
            TextBox2.Text = "1101 1000"
        End If
        If TextBox1.Text = "217" Then
            TextBox2.Text = "1101 1001"
        End If
        If TextBox1.Text = "218" Then
            TextBox2.Text = "1101 1010"
        End If
        If TextBox1.Text = "219" Then
            TextBox2.Text = "1101 1011"
        End If
        If TextBox1.Text = "220" Then
            TextBox2.Text = "1101 1100"
        End If
        If TextBox1.Text = "221" Then
            TextBox2.Text = "1101 1101"
        End If
        If TextBox1.Text = "222" Then
            TextBox2.Text = "1101 1110"
        End If
        If TextBox1.Text = "223" Then
            TextBox2.Text = "1101 1111"
        End If
        ' 224 = 14 × 16 = 128 + 64 + 32 gives 1110 0000.
        If TextBox1.Text = "224" Then
            TextBox2.Text = "1110 0000"
        End If
        If TextBox1.Text = "225" Then
            TextBox2.Text = "1110 0001"
        End If
        If TextBox1.Text = "226" Then
            TextBox2.Text = "1110 0010"
        End If
        If TextBox1.Text = "227" Then
            TextBox2.Text = "1110 0011"
        End If
        If TextBox1.Text = "228" Then
            TextBox2.Text = "1110 0100"
        End If
        If TextBox1.Text = "229" Then
            TextBox2.Text = "1110 0101"
        End If
        If TextBox1.Text = "230" Then
            TextBox2.Text = "1110 0110"
        End If
        If TextBox1.Text = "231" Then
            TextBox2.Text = "1110 0111"
        End If
        If TextBox1.Text = "232" Then
            TextBox2.Text = "1110 1000"
        End If
        If TextBox1.Text = "233" Then
            TextBox2.Text = "1110 1001"
        End If
        If TextBox1.Text = "234" Then
            TextBox2.Text = "1110 1010"
        End If
        If TextBox1.Text = "235" Then
            TextBox2.Text = "1110 1011"
        End If
        If TextBox1.Text = "236" Then
            TextBox2.Text = "1110 1100"
        End If
        If TextBox1.Text = "237" Then
            TextBox2.Text = "1110 1101"
        End If
        If TextBox1.Text = "238" Then
            TextBox2.Text = "1110 1110"
        End If
        If TextBox1.Text = "239" Then
            TextBox2.Text = "1110 1111"
        End If
        ' 240 = 15 × 16 fills the high group and leaves the low group empty: 1111 0000. From 240
        ' to 255 only the low group changes, counting from 0000 up to 1111.
        If TextBox1.Text = "240" Then
            TextBox2.Text = "1111 0000"
        End If
        If TextBox1.Text = "241" Then
            TextBox2.Text = "1111 0001"
        End If
        If TextBox1.Text = "242" Then
            TextBox2.Text = "1111 0010"
        End If
        If TextBox1.Text = "243" Then
            TextBox2.Text = "1111 0011"
        End If
        If TextBox1.Text = "244" Then
            TextBox2.Text = "1111 0100"
        End If
        If TextBox1.Text = "245" Then
            TextBox2.Text = "1111 0101"
        End If
        If TextBox1.Text = "246" Then
            TextBox2.Text = "1111 0110"
        End If
        If TextBox1.Text = "247" Then
            TextBox2.Text = "1111 0111"
        End If
        ' 248 = 15 × 16 + 8 = 128 + 64 + 32 + 16 + 8, giving 1111 1000.
        If TextBox1.Text = "248" Then
            TextBox2.Text = "1111 1000"
        End If
        If TextBox1.Text = "249" Then
            TextBox2.Text = "1111 1001"
        End If
        If TextBox1.Text = "250" Then
            TextBox2.Text = "1111 1010"
        End If
        If TextBox1.Text = "251" Then
            TextBox2.Text = "1111 1011"
        End If
        If TextBox1.Text = "252" Then
            TextBox2.Text = "1111 1100"
        End If
        If TextBox1.Text = "253" Then
            TextBox2.Text = "1111 1101"
        End If
        ' 254 = 255 − 1 differs from the all-ones value only in the rightmost place. That place
        ' holds 1 only for odd keys, so every even key in the table ends in 0.
        If TextBox1.Text = "254" Then
            TextBox2.Text = "1111 1110"
        End If
        ' 255 is the largest value eight bits can hold, all ones. "256" and above have no entry
        ' and leave the output empty.
        If TextBox1.Text = "255" Then
            ' After this last test the method ends with TextBox2 holding either the empty text set
            ' at the start or the one matching entry. Every matching entry is nine characters
            ' long: four digits, a space, and four digits.
            TextBox2.Text = "1111 1111"
        End If
    End Sub

    ''' <summary>
    ''' Runs for a click on any link area of LinkLabel1. The handler reads neither sender nor e, so
    ''' every link in that label opens the same address. Nothing here sets LinkVisited, so a click
    ''' does not by itself give the label its visited look.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passing a web address rather than a program path lets the Windows shell open it in the
        ' default browser. An exception from this call is not handled in this method.
        System.Diagnostics.Process.Start("http://helpsite.example/networkingbasics/DecimalToBinary/decimalToBinarySoftware.php")
    End Sub

    ''' <summary>
    ''' Runs for any link click on LinkLabel2 and, like the other handler, ignores sender and e. It
    ''' only opens the instructions window and does not touch either text box, so any result already
    ''' in TextBox2 stays in place.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Show does not wait for the window to close, so the converter stays usable while the
        ' instructions are open.
        Instructions.Show()

    End Sub
End Class
