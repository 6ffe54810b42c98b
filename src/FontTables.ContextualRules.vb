Partial Module FontTables
    ''' <summary>
    ''' Fills part of ContextualRules with fixed glyph-code pairs. Each key (first index, second
    ''' index) writes both slot 0 and slot 1, so a pair is always stored whole. Every value is a
    ''' literal, so calling this again writes the same values. The sub only writes and never clears.
    ''' Cells it does not touch keep whatever they held before. If another fill writes one of these
    ''' cells, whichever runs later wins.
    ''' </summary>
    Public Sub FillContextualRules()
        ' The largest indices used below are 162 (first), 454 (second) and 1 (third). The array
        ' must therefore be at least (162, 454, 1), or a write throws IndexOutOfRangeException at
        ' run time. That is 163 x 455 x 2 = 148,330 cells, of which this sub fills only a small
        ' part.
        ContextualRules(0, 403, 0) = 73
        ' Most second indices map to the same pair under every first index in this sub. For
        ' example, 403 is always (73, 78), 405 is (97, 117), 417 is (104, 89) and 423 is (107,
        ' 82). The exceptions are 410 under 109-123, 439 under 133-136, 441 under 2, and 453 under
        ' 138. A change to one pair usually has to be repeated in every block that lists that
        ' second index.
        ContextualRules(0, 403, 1) = 78
        ' Under first index 0 the sub writes only five keys, 403, 417, 423, 438 and 439, so a read
        ' such as (0, 405, 0) returns whatever the array held before the call.
        ContextualRules(0, 417, 0) = 104
        ContextualRules(0, 417, 1) = 89
        ' 423 and 410 are the only keys written in the 40 family, the 62 family and row 109 alike.
        ' 423 keeps (107, 82) in all of them, while 410 does not.
        ContextualRules(0, 423, 0) = 107
        ' 82 ends the pairs of 404, 412, 415, 416, 423, 431 and 446, so the second code alone does
        ' not identify a key. Compare both slots when reading the table.
        ContextualRules(0, 423, 1) = 82
        ' First code 108 is shared by 436, 437, 438, 440 and 441. Their second codes are 121, 89,
        ' 192, 117 and 85 (185 under 2), so only slot 1 tells these keys apart.
        ContextualRules(0, 438, 0) = 108
        ' 438 pairs with (108, 192) wherever it appears in this sub.
        ContextualRules(0, 438, 1) = 192
        ' Under first indices 0, 35, 109-123, 125, 139, 142, 146, 150 and 156, 439 pairs with (81,
        ' 117). Under 133-136 it pairs with (110, 162) instead.
        ContextualRules(0, 439, 0) = 81
        ' 117 is the second code of many pairs, including 405, 428, 432, 433, 440, 442, 443 and
        ' 444. A slot-1 value of 117 therefore says little by itself about which key was stored.
        ContextualRules(0, 439, 1) = 117

        ' Block for first index 2. It has thirteen keys and is the only block that lists 442.
        ' Statement order inside a block does not matter, because each key writes its own cells.
        ContextualRules(2, 438, 0) = 108
        ' Under 2, 438 is (108, 192), as under 0. Its second code 192 is shared with 411, and with
        ' 410 outside 109-123.
        ContextualRules(2, 438, 1) = 192
        ' 405 is never written under 0, 25, 109-123 or 142-145. A lookup with 405 under those
        ' first indices returns the array's earlier contents.
        ContextualRules(2, 405, 0) = 97
        ContextualRules(2, 405, 1) = 117
        ' 440 is written only under 2, 35, 125, 139, 146, 150 and 156, and is (108, 117) in each
        ' of them.
        ContextualRules(2, 440, 0) = 108
        ContextualRules(2, 440, 1) = 117
        ' Under 2, the second code for 441 is 185. Under 35, 125, 139, 146, 150 and 156 it is 85.
        ' Because of this difference, the 2 and 35 blocks cannot be shared as they stand.
        ContextualRules(2, 441, 0) = 108
        ContextualRules(2, 441, 1) = 185
        ' Apart from 403, 405, 417 and 423, every key in the 2 block lies in the range 438-443.
        ContextualRules(2, 423, 0) = 107
        ContextualRules(2, 423, 1) = 82
        ContextualRules(2, 403, 0) = 73
        ContextualRules(2, 403, 1) = 78
        ' 442 appears only here. Its pair (75, 117) has no copy elsewhere in this sub.
        ContextualRules(2, 442, 0) = 75
        ContextualRules(2, 442, 1) = 117
        ' 443 shows up only in blocks that also list 440 and 441, namely 2, 35, 125, 139, 146, 150
        ' and 156. It is always (99, 117), and 99 starts no other pair.
        ContextualRules(2, 443, 0) = 99
        ContextualRules(2, 443, 1) = 117
        ' 417 is (104, 89) in every block that writes it, down to the single-key entry for 145.
        ' 104 starts no other pair in the sub.
        ContextualRules(2, 417, 0) = 104
        ContextualRules(2, 417, 1) = 89

        ' First index 25 gets a single key, 444. It uses the same (114, 117) pair that 444 has in
        ' every other block.
        ContextualRules(25, 444, 0) = 114
        ' After this line the 25 row holds exactly two cells set by the sub, (25, 444, 0) = 114
        ' and (25, 444, 1) = 117. Every other cell with first index 25 is left as it was.
        ContextualRules(25, 444, 1) = 117

        ' Block for first index 35. It has the same keys as the 2 block, except that 439 replaces
        ' 442. 441 also ends in 85 here.
        ContextualRules(35, 438, 0) = 108
        ' The 35 block writes the same nine key-pair combinations as the 139 block and its copies
        ' 146, 150 and 156, only in another order. For any second index, a read under 35 and a
        ' read under 139 give the same result.
        ContextualRules(35, 438, 1) = 192
        ContextualRules(35, 405, 0) = 97
        ContextualRules(35, 405, 1) = 117
        ContextualRules(35, 440, 0) = 108
        ContextualRules(35, 440, 1) = 117
        ' Changing 441 here without also changing 125, 139, 146, 150 and 156 would break the match
        ' between those rows and row 35.
        ContextualRules(35, 441, 0) = 108
        ContextualRules(35, 441, 1) = 85
        ContextualRules(35, 423, 0) = 107
        ContextualRules(35, 423, 1) = 82
        ContextualRules(35, 403, 0) = 73
        ContextualRules(35, 403, 1) = 78
        ContextualRules(35, 439, 0) = 81
        ContextualRules(35, 439, 1) = 117
        ' 35 writes 443 but not 442, so (35, 442, 0) keeps its prior value, while (2, 442, 0)
        ' reads 75.
        ContextualRules(35, 443, 0) = 99
        ContextualRules(35, 443, 1) = 117
        ContextualRules(35, 417, 0) = 104
        ContextualRules(35, 417, 1) = 89

        ' Block for first index 40. It has thirty keys, 403-430 plus 446 and 453, and is repeated
        ' unchanged for 41 through 46. Editing a pair here means making the same edit in six more
        ' copies, or the seven indices will stop behaving alike.
        ContextualRules(40, 453, 0) = 89
        ' 710 is above 255, so the element type of ContextualRules must hold values wider than a
        ' Byte. Narrowing it to Byte would make this constant fail to compile.
        ContextualRules(40, 453, 1) = 710
        ' 403 is written as (73, 78) wherever it appears. Among others, it is absent from the 62
        ' family, from 109 and 111-123, and from 159-162, so those rows hold no entry for it.
        ContextualRules(40, 403, 0) = 73
        ContextualRules(40, 403, 1) = 78

        ' 404 first appears here and is (115, 82) in all of its blocks: 40-46, 126, 133-136, 138,
        ' 140, 141, 159, 160 and 162. 115 starts no other pair.
        ContextualRules(40, 404, 0) = 115
        ContextualRules(40, 404, 1) = 82

        ContextualRules(40, 405, 0) = 97
        ContextualRules(40, 405, 1) = 117

        ' 406 is (69, 89), the same pair that 451 gets under 127, 128 and 161. The stored codes
        ' alone cannot show which of the two keys produced them.
        ContextualRules(40, 406, 0) = 69
        ContextualRules(40, 406, 1) = 89

        ' 407 and 423 share the first code 107 and differ only in slot 1, 121 versus 82. Swapping
        ' the two second codes would silently exchange the keys.
        ContextualRules(40, 407, 0) = 107
        ContextualRules(40, 407, 1) = 121

        ' 408 and 413 both start with 72 and end in 111 and 89. The 133 family keeps 413 but drops
        ' 408, so (133, 408, 0) is not written, while (133, 413, 0) reads 72.
        ContextualRules(40, 408, 0) = 72
        ContextualRules(40, 408, 1) = 111

        ' 409 pairs with (192, 85). 410, on the next key, pairs with (85, 192), so the two keys
        ' are easy to swap by mistake when editing.
        ContextualRules(40, 409, 0) = 192
        ContextualRules(40, 409, 1) = 85

        ContextualRules(40, 410, 0) = 85
        ContextualRules(40, 410, 1) = 192

        ' 411 is (82, 192) in every block that lists it. A slot-1 value of 192 belongs to 411, to
        ' 438, or to 410 outside 109-123, so it narrows the key to one of three.
        ContextualRules(40, 411, 0) = 82
        ContextualRules(40, 411, 1) = 192

        ' 412 is the only key whose first code is 200.
        ContextualRules(40, 412, 0) = 200
        ContextualRules(40, 412, 1) = 82

        ContextualRules(40, 413, 0) = 72
        ContextualRules(40, 413, 1) = 89

        ' 414 ends in 78, as do 403, 419 and 429, whose first codes are 73, 111 and 121. 79 starts
        ' no other pair.
        ContextualRules(40, 414, 0) = 79
        ContextualRules(40, 414, 1) = 78

        ' 446 sits between 414 and 415 rather than in numeric order. Order does not change the
        ' result, since no other statement in this block writes (40, 446).
        ContextualRules(40, 446, 0) = 66
        ' 446 is written only under 40 through 46, always as (66, 82). 66 is the smallest value
        ' stored anywhere in the sub.
        ContextualRules(40, 446, 1) = 82

        ' 415 and 418 share the first code 113 and end in 82 and 121. Both are dropped by the 62
        ' and 133 families and kept by 40-46, 126, 138, 140, 141, 159, 160 and 162.
        ContextualRules(40, 415, 0) = 113
        ContextualRules(40, 415, 1) = 82

        ' 416 and 427 both start with 100 and end in 82 and 121. The 62 and 133 families keep 427
        ' but not 416.
        ContextualRules(40, 416, 0) = 100
        ContextualRules(40, 416, 1) = 82

        ContextualRules(40, 417, 0) = 104
        ContextualRules(40, 417, 1) = 89

        ContextualRules(40, 418, 0) = 113
        ContextualRules(40, 418, 1) = 121

        ' 111 is the first code of 419 and the second code of 408, so the same number stands for
        ' different things depending on the slot it is read from.
        ContextualRules(40, 419, 0) = 111
        ContextualRules(40, 419, 1) = 78

        ' 110 starts 420, 434 and 435, which end in 121, 162 and 89. Under 133-136 it also starts
        ' 439.
        ContextualRules(40, 420, 0) = 110
        ContextualRules(40, 420, 1) = 121

        ' 121 is the first code of 421, 424 and 429, and the second code of 407, 418, 420, 426,
        ' 427 and 436.
        ContextualRules(40, 421, 0) = 121
        ContextualRules(40, 421, 1) = 72

        ' 422 and 444 both start with 114 and end in 85 and 117. The 40 family writes 422 but not
        ' 444.
        ContextualRules(40, 422, 0) = 114
        ContextualRules(40, 422, 1) = 85

        ContextualRules(40, 423, 0) = 107
        ContextualRules(40, 423, 1) = 82

        ' 424 and 425 share the second code 205 and are told apart only by slot 0, 121 versus 89.
        ContextualRules(40, 424, 0) = 121
        ContextualRules(40, 424, 1) = 205

        ' 89 starts both 425 and 453 (except under 138), ending in 205 and 710. It is also the
        ' second code of 406, 413, 417, 430, 435, 437 and 451.
        ContextualRules(40, 425, 0) = 89
        ContextualRules(40, 425, 1) = 205

        ' 101 starts 426, 430 and 449, whose second codes are 121, 89 and 73. 426 and 449 are
        ' written under 127, 128 and 161, while 430 is not.
        ContextualRules(40, 426, 0) = 101
        ContextualRules(40, 426, 1) = 121

        ContextualRules(40, 427, 0) = 100
        ContextualRules(40, 427, 1) = 121

        ' 428 is (83, 117) wherever it is written, and 83 is the first code of no other key in the
        ' sub.
        ContextualRules(40, 428, 0) = 83
        ContextualRules(40, 428, 1) = 117

        ContextualRules(40, 429, 0) = 121
        ContextualRules(40, 429, 1) = 78

        ' 430 closes the 40 block. It is absent from the 62 family but present under 126, 133-136,
        ' 138, 140, 141, 159, 160 and 162, always as (101, 89).
        ContextualRules(40, 430, 0) = 101
        ContextualRules(40, 430, 1) = 89

        ' First index 41 repeats the 40 block pair for pair.
        ContextualRules(41, 453, 0) = 89
        ' 710 is the only literal above 255 in the sub, and every other stored value lies between
        ' 66 and 205. So 453 is the one key that needs the wider element type, under every first
        ' index that writes it except 138.
        ContextualRules(41, 453, 1) = 710
        ContextualRules(41, 403, 0) = 73
        ContextualRules(41, 403, 1) = 78

        ContextualRules(41, 404, 0) = 115
        ContextualRules(41, 404, 1) = 82

        ContextualRules(41, 405, 0) = 97
        ContextualRules(41, 405, 1) = 117

        ContextualRules(41, 406, 0) = 69
        ContextualRules(41, 406, 1) = 89

        ContextualRules(41, 407, 0) = 107
        ContextualRules(41, 407, 1) = 121

        ' After the call, (41, 408, 0) reads 72 and (41, 408, 1) reads 111, the same as row 40 at
        ' that key.
        ContextualRules(41, 408, 0) = 72
        ContextualRules(41, 408, 1) = 111

        ContextualRules(41, 409, 0) = 192
        ContextualRules(41, 409, 1) = 85

        ContextualRules(41, 410, 0) = 85
        ContextualRules(41, 410, 1) = 192

        ContextualRules(41, 411, 0) = 82
        ContextualRules(41, 411, 1) = 192

        ContextualRules(41, 412, 0) = 200
        ContextualRules(41, 412, 1) = 82

        ContextualRules(41, 413, 0) = 72
        ContextualRules(41, 413, 1) = 89

        ContextualRules(41, 414, 0) = 79
        ContextualRules(41, 414, 1) = 78

        ' 446 stays between 414 and 415 in each of the seven copies. The 40-46 blocks therefore
        ' line up statement for statement, and a side-by-side comparison shows any drift.
        ContextualRules(41, 446, 0) = 66
        ContextualRules(41, 446, 1) = 82

        ContextualRules(41, 415, 0) = 113
        ContextualRules(41, 415, 1) = 82

        ContextualRules(41, 416, 0) = 100
        ContextualRules(41, 416, 1) = 82

        ContextualRules(41, 417, 0) = 104
        ContextualRules(41, 417, 1) = 89

        ContextualRules(41, 418, 0) = 113
        ContextualRules(41, 418, 1) = 121

        ContextualRules(41, 419, 0) = 111
        ContextualRules(41, 419, 1) = 78

        ContextualRules(41, 420, 0) = 110
        ContextualRules(41, 420, 1) = 121

        ContextualRules(41, 421, 0) = 121
        ContextualRules(41, 421, 1) = 72

        ContextualRules(41, 422, 0) = 114
        ContextualRules(41, 422, 1) = 85

        ContextualRules(41, 423, 0) = 107
        ContextualRules(41, 423, 1) = 82

        ContextualRules(41, 424, 0) = 121
        ContextualRules(41, 424, 1) = 205

        ContextualRules(41, 425, 0) = 89
        ContextualRules(41, 425, 1) = 205

        ContextualRules(41, 426, 0) = 101
        ContextualRules(41, 426, 1) = 121

        ContextualRules(41, 427, 0) = 100
        ContextualRules(41, 427, 1) = 121

        ContextualRules(41, 428, 0) = 83
        ContextualRules(41, 428, 1) = 117

        ContextualRules(41, 429, 0) = 121
        ContextualRules(41, 429, 1) = 78

        ContextualRules(41, 430, 0) = 101
        ContextualRules(41, 430, 1) = 89

        ' First index 42 repeats the 40 block pair for pair.
        ContextualRules(42, 453, 0) = 89
        ContextualRules(42, 453, 1) = 710
        ContextualRules(42, 403, 0) = 73
        ContextualRules(42, 403, 1) = 78

        ContextualRules(42, 404, 0) = 115
        ContextualRules(42, 404, 1) = 82

        ContextualRules(42, 405, 0) = 97
        ContextualRules(42, 405, 1) = 117

        ContextualRules(42, 406, 0) = 69
        ContextualRules(42, 406, 1) = 89

        ContextualRules(42, 407, 0) = 107
        ContextualRules(42, 407, 1) = 121

        ContextualRules(42, 408, 0) = 72
        ContextualRules(42, 408, 1) = 111

        ContextualRules(42, 409, 0) = 192
        ContextualRules(42, 409, 1) = 85

        ContextualRules(42, 410, 0) = 85
        ContextualRules(42, 410, 1) = 192

        ContextualRules(42, 411, 0) = 82
        ContextualRules(42, 411, 1) = 192

        ContextualRules(42, 412, 0) = 200
        ContextualRules(42, 412, 1) = 82

        ContextualRules(42, 413, 0) = 72
        ContextualRules(42, 413, 1) = 89

        ContextualRules(42, 414, 0) = 79
        ContextualRules(42, 414, 1) = 78

        ContextualRules(42, 446, 0) = 66
        ContextualRules(42, 446, 1) = 82

        ContextualRules(42, 415, 0) = 113
        ContextualRules(42, 415, 1) = 82

        ContextualRules(42, 416, 0) = 100
        ContextualRules(42, 416, 1) = 82

        ContextualRules(42, 417, 0) = 104
        ContextualRules(42, 417, 1) = 89

        ContextualRules(42, 418, 0) = 113
        ContextualRules(42, 418, 1) = 121

        ContextualRules(42, 419, 0) = 111
        ContextualRules(42, 419, 1) = 78

        ContextualRules(42, 420, 0) = 110
        ContextualRules(42, 420, 1) = 121

        ContextualRules(42, 421, 0) = 121
        ContextualRules(42, 421, 1) = 72

        ContextualRules(42, 422, 0) = 114
        ContextualRules(42, 422, 1) = 85

        ContextualRules(42, 423, 0) = 107
        ContextualRules(42, 423, 1) = 82

        ContextualRules(42, 424, 0) = 121
        ContextualRules(42, 424, 1) = 205

        ContextualRules(42, 425, 0) = 89
        ContextualRules(42, 425, 1) = 205

        ContextualRules(42, 426, 0) = 101
        ContextualRules(42, 426, 1) = 121

        ContextualRules(42, 427, 0) = 100
        ContextualRules(42, 427, 1) = 121

        ContextualRules(42, 428, 0) = 83
        ContextualRules(42, 428, 1) = 117

        ContextualRules(42, 429, 0) = 121
        ContextualRules(42, 429, 1) = 78

        ContextualRules(42, 430, 0) = 101
        ContextualRules(42, 430, 1) = 89

        ' First index 43 repeats the 40 block pair for pair.
        ContextualRules(43, 453, 0) = 89
        ContextualRules(43, 453, 1) = 710
        ContextualRules(43, 403, 0) = 73
        ContextualRules(43, 403, 1) = 78

        ContextualRules(43, 404, 0) = 115
        ContextualRules(43, 404, 1) = 82

        ContextualRules(43, 405, 0) = 97
        ContextualRules(43, 405, 1) = 117

        ContextualRules(43, 406, 0) = 69
        ContextualRules(43, 406, 1) = 89

        ContextualRules(43, 407, 0) = 107
        ContextualRules(43, 407, 1) = 121

        ContextualRules(43, 408, 0) = 72
        ContextualRules(43, 408, 1) = 111

        ContextualRules(43, 409, 0) = 192
        ContextualRules(43, 409, 1) = 85

        ContextualRules(43, 410, 0) = 85
        ContextualRules(43, 410, 1) = 192

        ContextualRules(43, 411, 0) = 82
        ContextualRules(43, 411, 1) = 192

        ContextualRules(43, 412, 0) = 200
        ContextualRules(43, 412, 1) = 82

        ContextualRules(43, 413, 0) = 72
        ContextualRules(43, 413, 1) = 89

        ContextualRules(43, 414, 0) = 79
        ContextualRules(43, 414, 1) = 78

        ContextualRules(43, 446, 0) = 66
        ContextualRules(43, 446, 1) = 82

        ContextualRules(43, 415, 0) = 113
        ContextualRules(43, 415, 1) = 82

        ContextualRules(43, 416, 0) = 100
        ContextualRules(43, 416, 1) = 82

        ContextualRules(43, 417, 0) = 104
        ContextualRules(43, 417, 1) = 89

        ContextualRules(43, 418, 0) = 113
        ContextualRules(43, 418, 1) = 121

        ContextualRules(43, 419, 0) = 111
        ContextualRules(43, 419, 1) = 78

        ContextualRules(43, 420, 0) = 110
        ContextualRules(43, 420, 1) = 121

        ContextualRules(43, 421, 0) = 121
        ContextualRules(43, 421, 1) = 72

        ContextualRules(43, 422, 0) = 114
        ContextualRules(43, 422, 1) = 85

        ContextualRules(43, 423, 0) = 107
        ContextualRules(43, 423, 1) = 82

        ContextualRules(43, 424, 0) = 121
        ContextualRules(43, 424, 1) = 205

        ContextualRules(43, 425, 0) = 89
        ContextualRules(43, 425, 1) = 205

        ContextualRules(43, 426, 0) = 101
        ContextualRules(43, 426, 1) = 121

        ContextualRules(43, 427, 0) = 100
        ContextualRules(43, 427, 1) = 121

        ContextualRules(43, 428, 0) = 83
        ContextualRules(43, 428, 1) = 117

        ContextualRules(43, 429, 0) = 121
        ContextualRules(43, 429, 1) = 78

        ContextualRules(43, 430, 0) = 101
        ContextualRules(43, 430, 1) = 89

        ' First index 44 repeats the 40 block pair for pair.
        ContextualRules(44, 453, 0) = 89
        ContextualRules(44, 453, 1) = 710
        ContextualRules(44, 403, 0) = 73
        ContextualRules(44, 403, 1) = 78

        ContextualRules(44, 404, 0) = 115
        ContextualRules(44, 404, 1) = 82

        ContextualRules(44, 405, 0) = 97
        ContextualRules(44, 405, 1) = 117

        ContextualRules(44, 406, 0) = 69
        ContextualRules(44, 406, 1) = 89

        ContextualRules(44, 407, 0) = 107
        ContextualRules(44, 407, 1) = 121

        ContextualRules(44, 408, 0) = 72
        ContextualRules(44, 408, 1) = 111

        ContextualRules(44, 409, 0) = 192
        ContextualRules(44, 409, 1) = 85

        ContextualRules(44, 410, 0) = 85
        ContextualRules(44, 410, 1) = 192

        ContextualRules(44, 411, 0) = 82
        ContextualRules(44, 411, 1) = 192

        ContextualRules(44, 412, 0) = 200
        ContextualRules(44, 412, 1) = 82

        ContextualRules(44, 413, 0) = 72
        ContextualRules(44, 413, 1) = 89

        ContextualRules(44, 414, 0) = 79
        ContextualRules(44, 414, 1) = 78

        ContextualRules(44, 446, 0) = 66
        ContextualRules(44, 446, 1) = 82

        ContextualRules(44, 415, 0) = 113
        ContextualRules(44, 415, 1) = 82

        ContextualRules(44, 416, 0) = 100
        ContextualRules(44, 416, 1) = 82

        ContextualRules(44, 417, 0) = 104
        ContextualRules(44, 417, 1) = 89

        ContextualRules(44, 418, 0) = 113
        ContextualRules(44, 418, 1) = 121

        ContextualRules(44, 419, 0) = 111
        ContextualRules(44, 419, 1) = 78

        ContextualRules(44, 420, 0) = 110
        ContextualRules(44, 420, 1) = 121

        ContextualRules(44, 421, 0) = 121
        ContextualRules(44, 421, 1) = 72

        ContextualRules(44, 422, 0) = 114
        ContextualRules(44, 422, 1) = 85

        ContextualRules(44, 423, 0) = 107
        ContextualRules(44, 423, 1) = 82

        ContextualRules(44, 424, 0) = 121
        ContextualRules(44, 424, 1) = 205

        ContextualRules(44, 425, 0) = 89
        ContextualRules(44, 425, 1) = 205

        ContextualRules(44, 426, 0) = 101
        ContextualRules(44, 426, 1) = 121

        ContextualRules(44, 427, 0) = 100
        ContextualRules(44, 427, 1) = 121

        ContextualRules(44, 428, 0) = 83
        ContextualRules(44, 428, 1) = 117

        ContextualRules(44, 429, 0) = 121
        ContextualRules(44, 429, 1) = 78

        ContextualRules(44, 430, 0) = 101
        ContextualRules(44, 430, 1) = 89

        ' First index 45 repeats the 40 block pair for pair.
        ContextualRules(45, 453, 0) = 89
        ContextualRules(45, 453, 1) = 710
        ContextualRules(45, 403, 0) = 73
        ContextualRules(45, 403, 1) = 78

        ContextualRules(45, 404, 0) = 115
        ContextualRules(45, 404, 1) = 82

        ContextualRules(45, 405, 0) = 97
        ContextualRules(45, 405, 1) = 117

        ContextualRules(45, 406, 0) = 69
        ContextualRules(45, 406, 1) = 89

        ContextualRules(45, 407, 0) = 107
        ContextualRules(45, 407, 1) = 121

        ContextualRules(45, 408, 0) = 72
        ContextualRules(45, 408, 1) = 111

        ContextualRules(45, 409, 0) = 192
        ContextualRules(45, 409, 1) = 85

        ContextualRules(45, 410, 0) = 85
        ContextualRules(45, 410, 1) = 192

        ContextualRules(45, 411, 0) = 82
        ContextualRules(45, 411, 1) = 192

        ContextualRules(45, 412, 0) = 200
        ContextualRules(45, 412, 1) = 82

        ContextualRules(45, 413, 0) = 72
        ContextualRules(45, 413, 1) = 89

        ContextualRules(45, 414, 0) = 79
        ContextualRules(45, 414, 1) = 78

        ContextualRules(45, 446, 0) = 66
        ContextualRules(45, 446, 1) = 82

        ContextualRules(45, 415, 0) = 113
        ContextualRules(45, 415, 1) = 82

        ContextualRules(45, 416, 0) = 100
        ContextualRules(45, 416, 1) = 82

        ContextualRules(45, 417, 0) = 104
        ContextualRules(45, 417, 1) = 89

        ContextualRules(45, 418, 0) = 113
        ContextualRules(45, 418, 1) = 121

        ContextualRules(45, 419, 0) = 111
        ContextualRules(45, 419, 1) = 78

        ContextualRules(45, 420, 0) = 110
        ContextualRules(45, 420, 1) = 121

        ContextualRules(45, 421, 0) = 121
        ContextualRules(45, 421, 1) = 72

        ContextualRules(45, 422, 0) = 114
        ContextualRules(45, 422, 1) = 85

        ContextualRules(45, 423, 0) = 107
        ContextualRules(45, 423, 1) = 82

        ContextualRules(45, 424, 0) = 121
        ContextualRules(45, 424, 1) = 205

        ContextualRules(45, 425, 0) = 89
        ContextualRules(45, 425, 1) = 205

        ContextualRules(45, 426, 0) = 101
        ContextualRules(45, 426, 1) = 121

        ContextualRules(45, 427, 0) = 100
        ContextualRules(45, 427, 1) = 121

        ContextualRules(45, 428, 0) = 83
        ContextualRules(45, 428, 1) = 117

        ContextualRules(45, 429, 0) = 121
        ContextualRules(45, 429, 1) = 78

        ContextualRules(45, 430, 0) = 101
        ContextualRules(45, 430, 1) = 89

        ' First index 46 repeats the 40 block pair for pair. This is the last copy of that block.
        ' 47 through 61 get no pairs here.
        ContextualRules(46, 453, 0) = 89
        ' With row 46 done, rows 40-46 hold thirty keys each, which is 210 keys or 420 cells in
        ' all.
        ContextualRules(46, 453, 1) = 710
        ContextualRules(46, 403, 0) = 73
        ContextualRules(46, 403, 1) = 78

        ContextualRules(46, 404, 0) = 115
        ContextualRules(46, 404, 1) = 82

        ContextualRules(46, 405, 0) = 97
        ContextualRules(46, 405, 1) = 117

        ContextualRules(46, 406, 0) = 69
        ContextualRules(46, 406, 1) = 89

        ContextualRules(46, 407, 0) = 107
        ContextualRules(46, 407, 1) = 121

        ContextualRules(46, 408, 0) = 72
        ContextualRules(46, 408, 1) = 111

        ContextualRules(46, 409, 0) = 192
        ContextualRules(46, 409, 1) = 85

        ContextualRules(46, 410, 0) = 85
        ContextualRules(46, 410, 1) = 192

        ContextualRules(46, 411, 0) = 82
        ContextualRules(46, 411, 1) = 192

        ContextualRules(46, 412, 0) = 200
        ContextualRules(46, 412, 1) = 82

        ContextualRules(46, 413, 0) = 72
        ContextualRules(46, 413, 1) = 89

        ContextualRules(46, 414, 0) = 79
        ContextualRules(46, 414, 1) = 78

        ContextualRules(46, 446, 0) = 66
        ContextualRules(46, 446, 1) = 82

        ContextualRules(46, 415, 0) = 113
        ContextualRules(46, 415, 1) = 82

        ContextualRules(46, 416, 0) = 100
        ContextualRules(46, 416, 1) = 82

        ContextualRules(46, 417, 0) = 104
        ContextualRules(46, 417, 1) = 89

        ContextualRules(46, 418, 0) = 113
        ContextualRules(46, 418, 1) = 121

        ContextualRules(46, 419, 0) = 111
        ContextualRules(46, 419, 1) = 78

        ContextualRules(46, 420, 0) = 110
        ContextualRules(46, 420, 1) = 121

        ContextualRules(46, 421, 0) = 121
        ContextualRules(46, 421, 1) = 72

        ContextualRules(46, 422, 0) = 114
        ContextualRules(46, 422, 1) = 85

        ContextualRules(46, 423, 0) = 107
        ContextualRules(46, 423, 1) = 82

        ContextualRules(46, 424, 0) = 121
        ContextualRules(46, 424, 1) = 205

        ContextualRules(46, 425, 0) = 89
        ContextualRules(46, 425, 1) = 205

        ContextualRules(46, 426, 0) = 101
        ContextualRules(46, 426, 1) = 121

        ContextualRules(46, 427, 0) = 100
        ContextualRules(46, 427, 1) = 121

        ContextualRules(46, 428, 0) = 83
        ContextualRules(46, 428, 1) = 117

        ContextualRules(46, 429, 0) = 121
        ContextualRules(46, 429, 1) = 78

        ContextualRules(46, 430, 0) = 101
        ContextualRules(46, 430, 1) = 89

        ' Block for first index 62. It has twenty-three keys and is repeated unchanged for 65
        ' through 102, which makes thirty-nine first indices in all. 63 and 64 get nothing.
        ' Compared with the 40 block, it leaves out 403, 404, 409, 415, 416, 418-421, 430 and 446,
        ' and adds 431, 432, 434 and 444.
        ContextualRules(62, 405, 0) = 97
        ' 405 opens the 62 block. Because 403 and 404 are not written here, 405 is the lowest
        ' second index set under 62 and its copies.
        ContextualRules(62, 405, 1) = 117

        ContextualRules(62, 406, 0) = 69
        ContextualRules(62, 406, 1) = 89

        ContextualRules(62, 407, 0) = 107
        ContextualRules(62, 407, 1) = 121

        ContextualRules(62, 408, 0) = 72
        ContextualRules(62, 408, 1) = 111

        ' The block jumps from 408 to 410 and leaves 409 unwritten. (62, 409, 0) therefore keeps
        ' its prior value, while (40, 409, 0) reads 192.
        ContextualRules(62, 410, 0) = 85
        ContextualRules(62, 410, 1) = 192

        ContextualRules(62, 411, 0) = 82
        ContextualRules(62, 411, 1) = 192

        ContextualRules(62, 412, 0) = 200
        ContextualRules(62, 412, 1) = 82

        ContextualRules(62, 413, 0) = 72
        ContextualRules(62, 413, 1) = 89

        ContextualRules(62, 414, 0) = 79
        ContextualRules(62, 414, 1) = 78

        ' 417 is the one key between 415 and 421 that the 62 family keeps, and it is (104, 89)
        ' here as everywhere.
        ContextualRules(62, 417, 0) = 104
        ContextualRules(62, 417, 1) = 89

        ContextualRules(62, 422, 0) = 114
        ContextualRules(62, 422, 1) = 85

        ContextualRules(62, 423, 0) = 107
        ContextualRules(62, 423, 1) = 82

        ContextualRules(62, 424, 0) = 121
        ContextualRules(62, 424, 1) = 205

        ContextualRules(62, 425, 0) = 89
        ContextualRules(62, 425, 1) = 205

        ContextualRules(62, 426, 0) = 101
        ContextualRules(62, 426, 1) = 121

        ContextualRules(62, 427, 0) = 100
        ContextualRules(62, 427, 1) = 121

        ContextualRules(62, 428, 0) = 83
        ContextualRules(62, 428, 1) = 117

        ContextualRules(62, 429, 0) = 121
        ContextualRules(62, 429, 1) = 78

        ' 431 pairs with (112, 82) in every block that lists it.
        ContextualRules(62, 431, 0) = 112
        ContextualRules(62, 431, 1) = 82

        ' 432 pairs with (192, 117). 433, where it appears, uses the same pair.
        ContextualRules(62, 432, 0) = 192
        ContextualRules(62, 432, 1) = 117

        ' 434 pairs with (110, 162). This is the same pair that 439 takes under 133-136.
        ContextualRules(62, 434, 0) = 110
        ContextualRules(62, 434, 1) = 162

        ' 444 is written in the 62 family but not in the 40 or 126 blocks. (40, 444, 0) and (126,
        ' 444, 0) are left untouched, while (62, 444, 0) reads 114.
        ContextualRules(62, 444, 0) = 114
        ContextualRules(62, 444, 1) = 117

        ' 453 keeps the (89, 710) pair here, as in every block except 138.
        ContextualRules(62, 453, 0) = 89
        ContextualRules(62, 453, 1) = 710

        ' First index 65 repeats the 62 block. Its first code for 410 is 85, unlike the 109-123
        ' blocks further down.
        ContextualRules(65, 405, 0) = 97
        ContextualRules(65, 405, 1) = 117

        ContextualRules(65, 406, 0) = 69
        ContextualRules(65, 406, 1) = 89

        ContextualRules(65, 407, 0) = 107
        ContextualRules(65, 407, 1) = 121

        ContextualRules(65, 408, 0) = 72
        ContextualRules(65, 408, 1) = 111

        ContextualRules(65, 410, 0) = 85
        ContextualRules(65, 410, 1) = 192

        ContextualRules(65, 411, 0) = 82
        ContextualRules(65, 411, 1) = 192

        ContextualRules(65, 412, 0) = 200
        ContextualRules(65, 412, 1) = 82

        ContextualRules(65, 413, 0) = 72
        ContextualRules(65, 413, 1) = 89

        ContextualRules(65, 414, 0) = 79
        ContextualRules(65, 414, 1) = 78

        ContextualRules(65, 417, 0) = 104
        ContextualRules(65, 417, 1) = 89

        ContextualRules(65, 422, 0) = 114
        ContextualRules(65, 422, 1) = 85

        ContextualRules(65, 423, 0) = 107
        ContextualRules(65, 423, 1) = 82

        ContextualRules(65, 424, 0) = 121
        ContextualRules(65, 424, 1) = 205

        ContextualRules(65, 425, 0) = 89
        ContextualRules(65, 425, 1) = 205

        ContextualRules(65, 426, 0) = 101
        ContextualRules(65, 426, 1) = 121

        ContextualRules(65, 427, 0) = 100
        ContextualRules(65, 427, 1) = 121

        ContextualRules(65, 428, 0) = 83
        ContextualRules(65, 428, 1) = 117

        ContextualRules(65, 429, 0) = 121
        ContextualRules(65, 429, 1) = 78

        ' 431 first appears in the 62 family. The 40 family has no 431, so only rows from 62
        ' upward carry it.
        ContextualRules(65, 431, 0) = 112
        ContextualRules(65, 431, 1) = 82

        ContextualRules(65, 432, 0) = 192
        ContextualRules(65, 432, 1) = 117

        ContextualRules(65, 434, 0) = 110
        ContextualRules(65, 434, 1) = 162

        ContextualRules(65, 444, 0) = 114
        ContextualRules(65, 444, 1) = 117

        ContextualRules(65, 453, 0) = 89
        ContextualRules(65, 453, 1) = 710

        ' First index 66 repeats the 62 block, as do 67 through 102 after it. Keep all thirty-nine
        ' copies in step when a pair changes.
        ContextualRules(66, 405, 0) = 97
        ContextualRules(66, 405, 1) = 117

        ContextualRules(66, 406, 0) = 69
        ContextualRules(66, 406, 1) = 89

        ContextualRules(66, 407, 0) = 107
        ContextualRules(66, 407, 1) = 121

        ContextualRules(66, 408, 0) = 72
        ContextualRules(66, 408, 1) = 111

        ContextualRules(66, 410, 0) = 85
        ContextualRules(66, 410, 1) = 192

        ContextualRules(66, 411, 0) = 82
        ContextualRules(66, 411, 1) = 192

        ContextualRules(66, 412, 0) = 200
        ContextualRules(66, 412, 1) = 82

        ContextualRules(66, 413, 0) = 72
        ContextualRules(66, 413, 1) = 89

        ContextualRules(66, 414, 0) = 79
        ContextualRules(66, 414, 1) = 78

        ContextualRules(66, 417, 0) = 104
        ContextualRules(66, 417, 1) = 89

        ContextualRules(66, 422, 0) = 114
        ContextualRules(66, 422, 1) = 85

        ContextualRules(66, 423, 0) = 107
        ContextualRules(66, 423, 1) = 82

        ContextualRules(66, 424, 0) = 121
        ContextualRules(66, 424, 1) = 205

        ContextualRules(66, 425, 0) = 89
        ContextualRules(66, 425, 1) = 205

        ContextualRules(66, 426, 0) = 101
        ContextualRules(66, 426, 1) = 121

        ContextualRules(66, 427, 0) = 100
        ContextualRules(66, 427, 1) = 121

        ContextualRules(66, 428, 0) = 83
        ContextualRules(66, 428, 1) = 117

        ContextualRules(66, 429, 0) = 121
        ContextualRules(66, 429, 1) = 78

        ContextualRules(66, 431, 0) = 112
        ContextualRules(66, 431, 1) = 82

        ContextualRules(66, 432, 0) = 192
        ContextualRules(66, 432, 1) = 117

        ContextualRules(66, 434, 0) = 110
        ContextualRules(66, 434, 1) = 162

        ContextualRules(66, 444, 0) = 114
        ContextualRules(66, 444, 1) = 117

        ContextualRules(66, 453, 0) = 89
        ContextualRules(66, 453, 1) = 710

        ' First index 67 repeats the 62 block pair for pair.
        ContextualRules(67, 405, 0) = 97
        ContextualRules(67, 405, 1) = 117

        ContextualRules(67, 406, 0) = 69
        ContextualRules(67, 406, 1) = 89

        ContextualRules(67, 407, 0) = 107
        ContextualRules(67, 407, 1) = 121

        ContextualRules(67, 408, 0) = 72
        ContextualRules(67, 408, 1) = 111

        ContextualRules(67, 410, 0) = 85
        ContextualRules(67, 410, 1) = 192

        ContextualRules(67, 411, 0) = 82
        ContextualRules(67, 411, 1) = 192

        ContextualRules(67, 412, 0) = 200
        ContextualRules(67, 412, 1) = 82

        ContextualRules(67, 413, 0) = 72
        ContextualRules(67, 413, 1) = 89

        ContextualRules(67, 414, 0) = 79
        ContextualRules(67, 414, 1) = 78

        ContextualRules(67, 417, 0) = 104
        ContextualRules(67, 417, 1) = 89

        ContextualRules(67, 422, 0) = 114
        ContextualRules(67, 422, 1) = 85

        ContextualRules(67, 423, 0) = 107
        ContextualRules(67, 423, 1) = 82

        ContextualRules(67, 424, 0) = 121
        ContextualRules(67, 424, 1) = 205

        ContextualRules(67, 425, 0) = 89
        ContextualRules(67, 425, 1) = 205

        ContextualRules(67, 426, 0) = 101
        ContextualRules(67, 426, 1) = 121

        ContextualRules(67, 427, 0) = 100
        ContextualRules(67, 427, 1) = 121

        ContextualRules(67, 428, 0) = 83
        ContextualRules(67, 428, 1) = 117

        ContextualRules(67, 429, 0) = 121
        ContextualRules(67, 429, 1) = 78

        ContextualRules(67, 431, 0) = 112
        ContextualRules(67, 431, 1) = 82

        ContextualRules(67, 432, 0) = 192
        ContextualRules(67, 432, 1) = 117

        ContextualRules(67, 434, 0) = 110
        ContextualRules(67, 434, 1) = 162

        ContextualRules(67, 444, 0) = 114
        ContextualRules(67, 444, 1) = 117

        ContextualRules(67, 453, 0) = 89
        ContextualRules(67, 453, 1) = 710

        ' First index 68 repeats the 62 block pair for pair.
        ContextualRules(68, 405, 0) = 97
        ContextualRules(68, 405, 1) = 117

        ContextualRules(68, 406, 0) = 69
        ContextualRules(68, 406, 1) = 89

        ContextualRules(68, 407, 0) = 107
        ContextualRules(68, 407, 1) = 121

        ContextualRules(68, 408, 0) = 72
        ContextualRules(68, 408, 1) = 111

        ContextualRules(68, 410, 0) = 85
        ContextualRules(68, 410, 1) = 192

        ContextualRules(68, 411, 0) = 82
        ContextualRules(68, 411, 1) = 192

        ContextualRules(68, 412, 0) = 200
        ContextualRules(68, 412, 1) = 82

        ContextualRules(68, 413, 0) = 72
        ContextualRules(68, 413, 1) = 89

        ContextualRules(68, 414, 0) = 79
        ContextualRules(68, 414, 1) = 78

        ContextualRules(68, 417, 0) = 104
        ContextualRules(68, 417, 1) = 89

        ContextualRules(68, 422, 0) = 114
        ContextualRules(68, 422, 1) = 85

        ContextualRules(68, 423, 0) = 107
        ContextualRules(68, 423, 1) = 82

        ContextualRules(68, 424, 0) = 121
        ContextualRules(68, 424, 1) = 205

        ContextualRules(68, 425, 0) = 89
        ContextualRules(68, 425, 1) = 205

        ContextualRules(68, 426, 0) = 101
        ContextualRules(68, 426, 1) = 121

        ContextualRules(68, 427, 0) = 100
        ContextualRules(68, 427, 1) = 121

        ContextualRules(68, 428, 0) = 83
        ContextualRules(68, 428, 1) = 117

        ContextualRules(68, 429, 0) = 121
        ContextualRules(68, 429, 1) = 78

        ContextualRules(68, 431, 0) = 112
        ContextualRules(68, 431, 1) = 82

        ContextualRules(68, 432, 0) = 192
        ContextualRules(68, 432, 1) = 117

        ContextualRules(68, 434, 0) = 110
        ContextualRules(68, 434, 1) = 162

        ContextualRules(68, 444, 0) = 114
        ContextualRules(68, 444, 1) = 117

        ContextualRules(68, 453, 0) = 89
        ContextualRules(68, 453, 1) = 710

        ' First index 69 repeats the 62 block pair for pair.
        ContextualRules(69, 405, 0) = 97
        ContextualRules(69, 405, 1) = 117

        ContextualRules(69, 406, 0) = 69
        ContextualRules(69, 406, 1) = 89

        ContextualRules(69, 407, 0) = 107
        ContextualRules(69, 407, 1) = 121

        ContextualRules(69, 408, 0) = 72
        ContextualRules(69, 408, 1) = 111

        ContextualRules(69, 410, 0) = 85
        ContextualRules(69, 410, 1) = 192

        ContextualRules(69, 411, 0) = 82
        ContextualRules(69, 411, 1) = 192

        ContextualRules(69, 412, 0) = 200
        ContextualRules(69, 412, 1) = 82

        ContextualRules(69, 413, 0) = 72
        ContextualRules(69, 413, 1) = 89

        ContextualRules(69, 414, 0) = 79
        ContextualRules(69, 414, 1) = 78

        ContextualRules(69, 417, 0) = 104
        ContextualRules(69, 417, 1) = 89

        ContextualRules(69, 422, 0) = 114
        ContextualRules(69, 422, 1) = 85

        ContextualRules(69, 423, 0) = 107
        ContextualRules(69, 423, 1) = 82

        ContextualRules(69, 424, 0) = 121
        ContextualRules(69, 424, 1) = 205

        ContextualRules(69, 425, 0) = 89
        ContextualRules(69, 425, 1) = 205

        ContextualRules(69, 426, 0) = 101
        ContextualRules(69, 426, 1) = 121

        ContextualRules(69, 427, 0) = 100
        ContextualRules(69, 427, 1) = 121

        ContextualRules(69, 428, 0) = 83
        ContextualRules(69, 428, 1) = 117

        ContextualRules(69, 429, 0) = 121
        ContextualRules(69, 429, 1) = 78

        ContextualRules(69, 431, 0) = 112
        ContextualRules(69, 431, 1) = 82

        ContextualRules(69, 432, 0) = 192
        ContextualRules(69, 432, 1) = 117

        ContextualRules(69, 434, 0) = 110
        ContextualRules(69, 434, 1) = 162

        ContextualRules(69, 444, 0) = 114
        ContextualRules(69, 444, 1) = 117

        ContextualRules(69, 453, 0) = 89
        ContextualRules(69, 453, 1) = 710

        ' First index 70 repeats the 62 block pair for pair.
        ContextualRules(70, 405, 0) = 97
        ContextualRules(70, 405, 1) = 117

        ContextualRules(70, 406, 0) = 69
        ContextualRules(70, 406, 1) = 89

        ContextualRules(70, 407, 0) = 107
        ContextualRules(70, 407, 1) = 121

        ContextualRules(70, 408, 0) = 72
        ContextualRules(70, 408, 1) = 111

        ContextualRules(70, 410, 0) = 85
        ContextualRules(70, 410, 1) = 192

        ContextualRules(70, 411, 0) = 82
        ContextualRules(70, 411, 1) = 192

        ContextualRules(70, 412, 0) = 200
        ContextualRules(70, 412, 1) = 82

        ContextualRules(70, 413, 0) = 72
        ContextualRules(70, 413, 1) = 89

        ContextualRules(70, 414, 0) = 79
        ContextualRules(70, 414, 1) = 78

        ContextualRules(70, 417, 0) = 104
        ContextualRules(70, 417, 1) = 89

        ContextualRules(70, 422, 0) = 114
        ContextualRules(70, 422, 1) = 85

        ContextualRules(70, 423, 0) = 107
        ContextualRules(70, 423, 1) = 82

        ContextualRules(70, 424, 0) = 121
        ContextualRules(70, 424, 1) = 205

        ContextualRules(70, 425, 0) = 89
        ContextualRules(70, 425, 1) = 205

        ContextualRules(70, 426, 0) = 101
        ContextualRules(70, 426, 1) = 121

        ContextualRules(70, 427, 0) = 100
        ContextualRules(70, 427, 1) = 121

        ContextualRules(70, 428, 0) = 83
        ContextualRules(70, 428, 1) = 117

        ContextualRules(70, 429, 0) = 121
        ContextualRules(70, 429, 1) = 78

        ContextualRules(70, 431, 0) = 112
        ContextualRules(70, 431, 1) = 82

        ContextualRules(70, 432, 0) = 192
        ContextualRules(70, 432, 1) = 117

        ContextualRules(70, 434, 0) = 110
        ContextualRules(70, 434, 1) = 162

        ContextualRules(70, 444, 0) = 114
        ContextualRules(70, 444, 1) = 117

        ContextualRules(70, 453, 0) = 89
        ContextualRules(70, 453, 1) = 710

        ' First index 71 repeats the 62 block pair for pair.
        ContextualRules(71, 405, 0) = 97
        ContextualRules(71, 405, 1) = 117

        ContextualRules(71, 406, 0) = 69
        ContextualRules(71, 406, 1) = 89

        ContextualRules(71, 407, 0) = 107
        ContextualRules(71, 407, 1) = 121

        ContextualRules(71, 408, 0) = 72
        ContextualRules(71, 408, 1) = 111

        ContextualRules(71, 410, 0) = 85
        ContextualRules(71, 410, 1) = 192

        ContextualRules(71, 411, 0) = 82
        ContextualRules(71, 411, 1) = 192

        ContextualRules(71, 412, 0) = 200
        ContextualRules(71, 412, 1) = 82

        ContextualRules(71, 413, 0) = 72
        ContextualRules(71, 413, 1) = 89

        ContextualRules(71, 414, 0) = 79
        ContextualRules(71, 414, 1) = 78

        ContextualRules(71, 417, 0) = 104
        ContextualRules(71, 417, 1) = 89

        ContextualRules(71, 422, 0) = 114
        ContextualRules(71, 422, 1) = 85

        ContextualRules(71, 423, 0) = 107
        ContextualRules(71, 423, 1) = 82

        ContextualRules(71, 424, 0) = 121
        ContextualRules(71, 424, 1) = 205

        ContextualRules(71, 425, 0) = 89
        ContextualRules(71, 425, 1) = 205

        ContextualRules(71, 426, 0) = 101
        ContextualRules(71, 426, 1) = 121

        ContextualRules(71, 427, 0) = 100
        ContextualRules(71, 427, 1) = 121

        ContextualRules(71, 428, 0) = 83
        ContextualRules(71, 428, 1) = 117

        ContextualRules(71, 429, 0) = 121
        ContextualRules(71, 429, 1) = 78

        ContextualRules(71, 431, 0) = 112
        ContextualRules(71, 431, 1) = 82

        ContextualRules(71, 432, 0) = 192
        ContextualRules(71, 432, 1) = 117

        ContextualRules(71, 434, 0) = 110
        ContextualRules(71, 434, 1) = 162

        ContextualRules(71, 444, 0) = 114
        ContextualRules(71, 444, 1) = 117

        ContextualRules(71, 453, 0) = 89
        ContextualRules(71, 453, 1) = 710

        ' First index 72 repeats the 62 block pair for pair.
        ContextualRules(72, 405, 0) = 97
        ContextualRules(72, 405, 1) = 117

        ContextualRules(72, 406, 0) = 69
        ContextualRules(72, 406, 1) = 89

        ContextualRules(72, 407, 0) = 107
        ContextualRules(72, 407, 1) = 121

        ContextualRules(72, 408, 0) = 72
        ContextualRules(72, 408, 1) = 111

        ContextualRules(72, 410, 0) = 85
        ContextualRules(72, 410, 1) = 192

        ContextualRules(72, 411, 0) = 82
        ContextualRules(72, 411, 1) = 192

        ContextualRules(72, 412, 0) = 200
        ContextualRules(72, 412, 1) = 82

        ContextualRules(72, 413, 0) = 72
        ContextualRules(72, 413, 1) = 89

        ContextualRules(72, 414, 0) = 79
        ContextualRules(72, 414, 1) = 78

        ContextualRules(72, 417, 0) = 104
        ContextualRules(72, 417, 1) = 89

        ContextualRules(72, 422, 0) = 114
        ContextualRules(72, 422, 1) = 85

        ContextualRules(72, 423, 0) = 107
        ContextualRules(72, 423, 1) = 82

        ContextualRules(72, 424, 0) = 121
        ContextualRules(72, 424, 1) = 205

        ContextualRules(72, 425, 0) = 89
        ContextualRules(72, 425, 1) = 205

        ContextualRules(72, 426, 0) = 101
        ContextualRules(72, 426, 1) = 121

        ContextualRules(72, 427, 0) = 100
        ContextualRules(72, 427, 1) = 121

        ContextualRules(72, 428, 0) = 83
        ContextualRules(72, 428, 1) = 117

        ContextualRules(72, 429, 0) = 121
        ContextualRules(72, 429, 1) = 78

        ContextualRules(72, 431, 0) = 112
        ContextualRules(72, 431, 1) = 82

        ContextualRules(72, 432, 0) = 192
        ContextualRules(72, 432, 1) = 117

        ContextualRules(72, 434, 0) = 110
        ContextualRules(72, 434, 1) = 162

        ContextualRules(72, 444, 0) = 114
        ContextualRules(72, 444, 1) = 117

        ContextualRules(72, 453, 0) = 89
        ContextualRules(72, 453, 1) = 710

        ' First index 73 repeats the 62 block pair for pair.
        ContextualRules(73, 405, 0) = 97
        ContextualRules(73, 405, 1) = 117

        ContextualRules(73, 406, 0) = 69
        ContextualRules(73, 406, 1) = 89

        ContextualRules(73, 407, 0) = 107
        ContextualRules(73, 407, 1) = 121

        ContextualRules(73, 408, 0) = 72
        ContextualRules(73, 408, 1) = 111

        ContextualRules(73, 410, 0) = 85
        ContextualRules(73, 410, 1) = 192

        ContextualRules(73, 411, 0) = 82
        ContextualRules(73, 411, 1) = 192

        ContextualRules(73, 412, 0) = 200
        ContextualRules(73, 412, 1) = 82

        ContextualRules(73, 413, 0) = 72
        ContextualRules(73, 413, 1) = 89

        ContextualRules(73, 414, 0) = 79
        ContextualRules(73, 414, 1) = 78

        ContextualRules(73, 417, 0) = 104
        ContextualRules(73, 417, 1) = 89

        ContextualRules(73, 422, 0) = 114
        ContextualRules(73, 422, 1) = 85

        ContextualRules(73, 423, 0) = 107
        ContextualRules(73, 423, 1) = 82

        ContextualRules(73, 424, 0) = 121
        ContextualRules(73, 424, 1) = 205

        ContextualRules(73, 425, 0) = 89
        ContextualRules(73, 425, 1) = 205

        ContextualRules(73, 426, 0) = 101
        ContextualRules(73, 426, 1) = 121

        ContextualRules(73, 427, 0) = 100
        ContextualRules(73, 427, 1) = 121

        ContextualRules(73, 428, 0) = 83
        ContextualRules(73, 428, 1) = 117

        ContextualRules(73, 429, 0) = 121
        ContextualRules(73, 429, 1) = 78

        ContextualRules(73, 431, 0) = 112
        ContextualRules(73, 431, 1) = 82

        ContextualRules(73, 432, 0) = 192
        ContextualRules(73, 432, 1) = 117

        ContextualRules(73, 434, 0) = 110
        ContextualRules(73, 434, 1) = 162

        ContextualRules(73, 444, 0) = 114
        ContextualRules(73, 444, 1) = 117

        ContextualRules(73, 453, 0) = 89
        ContextualRules(73, 453, 1) = 710

        ' First index 74 repeats the 62 block pair for pair.
        ContextualRules(74, 405, 0) = 97
        ContextualRules(74, 405, 1) = 117

        ContextualRules(74, 406, 0) = 69
        ContextualRules(74, 406, 1) = 89

        ContextualRules(74, 407, 0) = 107
        ContextualRules(74, 407, 1) = 121

        ContextualRules(74, 408, 0) = 72
        ContextualRules(74, 408, 1) = 111

        ContextualRules(74, 410, 0) = 85
        ContextualRules(74, 410, 1) = 192

        ContextualRules(74, 411, 0) = 82
        ContextualRules(74, 411, 1) = 192

        ContextualRules(74, 412, 0) = 200
        ContextualRules(74, 412, 1) = 82

        ContextualRules(74, 413, 0) = 72
        ContextualRules(74, 413, 1) = 89

        ContextualRules(74, 414, 0) = 79
        ContextualRules(74, 414, 1) = 78

        ContextualRules(74, 417, 0) = 104
        ContextualRules(74, 417, 1) = 89

        ContextualRules(74, 422, 0) = 114
        ContextualRules(74, 422, 1) = 85

        ContextualRules(74, 423, 0) = 107
        ContextualRules(74, 423, 1) = 82

        ContextualRules(74, 424, 0) = 121
        ContextualRules(74, 424, 1) = 205

        ContextualRules(74, 425, 0) = 89
        ContextualRules(74, 425, 1) = 205

        ContextualRules(74, 426, 0) = 101
        ContextualRules(74, 426, 1) = 121

        ContextualRules(74, 427, 0) = 100
        ContextualRules(74, 427, 1) = 121

        ContextualRules(74, 428, 0) = 83
        ContextualRules(74, 428, 1) = 117

        ContextualRules(74, 429, 0) = 121
        ContextualRules(74, 429, 1) = 78

        ContextualRules(74, 431, 0) = 112
        ContextualRules(74, 431, 1) = 82

        ContextualRules(74, 432, 0) = 192
        ContextualRules(74, 432, 1) = 117

        ContextualRules(74, 434, 0) = 110
        ContextualRules(74, 434, 1) = 162

        ContextualRules(74, 444, 0) = 114
        ContextualRules(74, 444, 1) = 117

        ContextualRules(74, 453, 0) = 89
        ContextualRules(74, 453, 1) = 710

        ' First index 75 repeats the 62 block pair for pair.
        ContextualRules(75, 405, 0) = 97
        ContextualRules(75, 405, 1) = 117

        ContextualRules(75, 406, 0) = 69
        ContextualRules(75, 406, 1) = 89

        ContextualRules(75, 407, 0) = 107
        ContextualRules(75, 407, 1) = 121

        ContextualRules(75, 408, 0) = 72
        ContextualRules(75, 408, 1) = 111

        ContextualRules(75, 410, 0) = 85
        ContextualRules(75, 410, 1) = 192

        ContextualRules(75, 411, 0) = 82
        ContextualRules(75, 411, 1) = 192

        ContextualRules(75, 412, 0) = 200
        ContextualRules(75, 412, 1) = 82

        ContextualRules(75, 413, 0) = 72
        ContextualRules(75, 413, 1) = 89

        ContextualRules(75, 414, 0) = 79
        ContextualRules(75, 414, 1) = 78

        ContextualRules(75, 417, 0) = 104
        ContextualRules(75, 417, 1) = 89

        ContextualRules(75, 422, 0) = 114
        ContextualRules(75, 422, 1) = 85

        ContextualRules(75, 423, 0) = 107
        ContextualRules(75, 423, 1) = 82

        ContextualRules(75, 424, 0) = 121
        ContextualRules(75, 424, 1) = 205

        ContextualRules(75, 425, 0) = 89
        ContextualRules(75, 425, 1) = 205

        ContextualRules(75, 426, 0) = 101
        ContextualRules(75, 426, 1) = 121

        ContextualRules(75, 427, 0) = 100
        ContextualRules(75, 427, 1) = 121

        ContextualRules(75, 428, 0) = 83
        ContextualRules(75, 428, 1) = 117

        ContextualRules(75, 429, 0) = 121
        ContextualRules(75, 429, 1) = 78

        ContextualRules(75, 431, 0) = 112
        ContextualRules(75, 431, 1) = 82

        ContextualRules(75, 432, 0) = 192
        ContextualRules(75, 432, 1) = 117

        ContextualRules(75, 434, 0) = 110
        ContextualRules(75, 434, 1) = 162

        ContextualRules(75, 444, 0) = 114
        ContextualRules(75, 444, 1) = 117

        ContextualRules(75, 453, 0) = 89
        ContextualRules(75, 453, 1) = 710

        ' First index 76 repeats the 62 block pair for pair.
        ContextualRules(76, 405, 0) = 97
        ContextualRules(76, 405, 1) = 117

        ContextualRules(76, 406, 0) = 69
        ContextualRules(76, 406, 1) = 89

        ContextualRules(76, 407, 0) = 107
        ContextualRules(76, 407, 1) = 121

        ContextualRules(76, 408, 0) = 72
        ContextualRules(76, 408, 1) = 111

        ContextualRules(76, 410, 0) = 85
        ContextualRules(76, 410, 1) = 192

        ContextualRules(76, 411, 0) = 82
        ContextualRules(76, 411, 1) = 192

        ContextualRules(76, 412, 0) = 200
        ContextualRules(76, 412, 1) = 82

        ContextualRules(76, 413, 0) = 72
        ContextualRules(76, 413, 1) = 89

        ContextualRules(76, 414, 0) = 79
        ContextualRules(76, 414, 1) = 78

        ContextualRules(76, 417, 0) = 104
        ContextualRules(76, 417, 1) = 89

        ContextualRules(76, 422, 0) = 114
        ContextualRules(76, 422, 1) = 85

        ContextualRules(76, 423, 0) = 107
        ContextualRules(76, 423, 1) = 82

        ContextualRules(76, 424, 0) = 121
        ContextualRules(76, 424, 1) = 205

        ContextualRules(76, 425, 0) = 89
        ContextualRules(76, 425, 1) = 205

        ContextualRules(76, 426, 0) = 101
        ContextualRules(76, 426, 1) = 121

        ContextualRules(76, 427, 0) = 100
        ContextualRules(76, 427, 1) = 121

        ContextualRules(76, 428, 0) = 83
        ContextualRules(76, 428, 1) = 117

        ContextualRules(76, 429, 0) = 121
        ContextualRules(76, 429, 1) = 78

        ContextualRules(76, 431, 0) = 112
        ContextualRules(76, 431, 1) = 82

        ContextualRules(76, 432, 0) = 192
        ContextualRules(76, 432, 1) = 117

        ContextualRules(76, 434, 0) = 110
        ContextualRules(76, 434, 1) = 162

        ContextualRules(76, 444, 0) = 114
        ContextualRules(76, 444, 1) = 117

        ContextualRules(76, 453, 0) = 89
        ContextualRules(76, 453, 1) = 710

        ' First index 77 repeats the 62 block pair for pair.
        ContextualRules(77, 405, 0) = 97
        ContextualRules(77, 405, 1) = 117

        ContextualRules(77, 406, 0) = 69
        ContextualRules(77, 406, 1) = 89

        ContextualRules(77, 407, 0) = 107
        ContextualRules(77, 407, 1) = 121

        ContextualRules(77, 408, 0) = 72
        ContextualRules(77, 408, 1) = 111

        ContextualRules(77, 410, 0) = 85
        ContextualRules(77, 410, 1) = 192

        ContextualRules(77, 411, 0) = 82
        ContextualRules(77, 411, 1) = 192

        ContextualRules(77, 412, 0) = 200
        ContextualRules(77, 412, 1) = 82

        ContextualRules(77, 413, 0) = 72
        ContextualRules(77, 413, 1) = 89

        ContextualRules(77, 414, 0) = 79
        ContextualRules(77, 414, 1) = 78

        ContextualRules(77, 417, 0) = 104
        ContextualRules(77, 417, 1) = 89

        ContextualRules(77, 422, 0) = 114
        ContextualRules(77, 422, 1) = 85

        ContextualRules(77, 423, 0) = 107
        ContextualRules(77, 423, 1) = 82

        ContextualRules(77, 424, 0) = 121
        ContextualRules(77, 424, 1) = 205

        ContextualRules(77, 425, 0) = 89
        ContextualRules(77, 425, 1) = 205

        ContextualRules(77, 426, 0) = 101
        ContextualRules(77, 426, 1) = 121

        ContextualRules(77, 427, 0) = 100
        ContextualRules(77, 427, 1) = 121

        ContextualRules(77, 428, 0) = 83
        ContextualRules(77, 428, 1) = 117

        ContextualRules(77, 429, 0) = 121
        ContextualRules(77, 429, 1) = 78

        ContextualRules(77, 431, 0) = 112
        ContextualRules(77, 431, 1) = 82

        ContextualRules(77, 432, 0) = 192
        ContextualRules(77, 432, 1) = 117

        ContextualRules(77, 434, 0) = 110
        ContextualRules(77, 434, 1) = 162

        ContextualRules(77, 444, 0) = 114
        ContextualRules(77, 444, 1) = 117

        ContextualRules(77, 453, 0) = 89
        ContextualRules(77, 453, 1) = 710

        ' First index 78 repeats the 62 block pair for pair.
        ContextualRules(78, 405, 0) = 97
        ContextualRules(78, 405, 1) = 117

        ContextualRules(78, 406, 0) = 69
        ContextualRules(78, 406, 1) = 89

        ContextualRules(78, 407, 0) = 107
        ContextualRules(78, 407, 1) = 121

        ContextualRules(78, 408, 0) = 72
        ContextualRules(78, 408, 1) = 111

        ContextualRules(78, 410, 0) = 85
        ContextualRules(78, 410, 1) = 192

        ContextualRules(78, 411, 0) = 82
        ContextualRules(78, 411, 1) = 192

        ContextualRules(78, 412, 0) = 200
        ContextualRules(78, 412, 1) = 82

        ContextualRules(78, 413, 0) = 72
        ContextualRules(78, 413, 1) = 89

        ContextualRules(78, 414, 0) = 79
        ContextualRules(78, 414, 1) = 78

        ContextualRules(78, 417, 0) = 104
        ContextualRules(78, 417, 1) = 89

        ContextualRules(78, 422, 0) = 114
        ContextualRules(78, 422, 1) = 85

        ContextualRules(78, 423, 0) = 107
        ContextualRules(78, 423, 1) = 82

        ContextualRules(78, 424, 0) = 121
        ContextualRules(78, 424, 1) = 205

        ContextualRules(78, 425, 0) = 89
        ContextualRules(78, 425, 1) = 205

        ContextualRules(78, 426, 0) = 101
        ContextualRules(78, 426, 1) = 121

        ContextualRules(78, 427, 0) = 100
        ContextualRules(78, 427, 1) = 121

        ContextualRules(78, 428, 0) = 83
        ContextualRules(78, 428, 1) = 117

        ContextualRules(78, 429, 0) = 121
        ContextualRules(78, 429, 1) = 78

        ContextualRules(78, 431, 0) = 112
        ContextualRules(78, 431, 1) = 82

        ContextualRules(78, 432, 0) = 192
        ContextualRules(78, 432, 1) = 117

        ContextualRules(78, 434, 0) = 110
        ContextualRules(78, 434, 1) = 162

        ContextualRules(78, 444, 0) = 114
        ContextualRules(78, 444, 1) = 117

        ContextualRules(78, 453, 0) = 89
        ContextualRules(78, 453, 1) = 710

        ' First index 79 repeats the 62 block pair for pair.
        ContextualRules(79, 405, 0) = 97
        ContextualRules(79, 405, 1) = 117

        ContextualRules(79, 406, 0) = 69
        ContextualRules(79, 406, 1) = 89

        ContextualRules(79, 407, 0) = 107
        ContextualRules(79, 407, 1) = 121

        ContextualRules(79, 408, 0) = 72
        ContextualRules(79, 408, 1) = 111

        ContextualRules(79, 410, 0) = 85
        ContextualRules(79, 410, 1) = 192

        ContextualRules(79, 411, 0) = 82
        ContextualRules(79, 411, 1) = 192

        ContextualRules(79, 412, 0) = 200
        ContextualRules(79, 412, 1) = 82

        ContextualRules(79, 413, 0) = 72
        ContextualRules(79, 413, 1) = 89

        ContextualRules(79, 414, 0) = 79
        ContextualRules(79, 414, 1) = 78

        ContextualRules(79, 417, 0) = 104
        ContextualRules(79, 417, 1) = 89

        ContextualRules(79, 422, 0) = 114
        ContextualRules(79, 422, 1) = 85

        ContextualRules(79, 423, 0) = 107
        ContextualRules(79, 423, 1) = 82

        ContextualRules(79, 424, 0) = 121
        ContextualRules(79, 424, 1) = 205

        ContextualRules(79, 425, 0) = 89
        ContextualRules(79, 425, 1) = 205

        ContextualRules(79, 426, 0) = 101
        ContextualRules(79, 426, 1) = 121

        ContextualRules(79, 427, 0) = 100
        ContextualRules(79, 427, 1) = 121

        ContextualRules(79, 428, 0) = 83
        ContextualRules(79, 428, 1) = 117

        ContextualRules(79, 429, 0) = 121
        ContextualRules(79, 429, 1) = 78

        ContextualRules(79, 431, 0) = 112
        ContextualRules(79, 431, 1) = 82

        ContextualRules(79, 432, 0) = 192
        ContextualRules(79, 432, 1) = 117

        ContextualRules(79, 434, 0) = 110
        ContextualRules(79, 434, 1) = 162

        ContextualRules(79, 444, 0) = 114
        ContextualRules(79, 444, 1) = 117

        ContextualRules(79, 453, 0) = 89
        ContextualRules(79, 453, 1) = 710

        ' First index 80 repeats the 62 block pair for pair.
        ContextualRules(80, 405, 0) = 97
        ContextualRules(80, 405, 1) = 117

        ContextualRules(80, 406, 0) = 69
        ContextualRules(80, 406, 1) = 89

        ContextualRules(80, 407, 0) = 107
        ContextualRules(80, 407, 1) = 121

        ContextualRules(80, 408, 0) = 72
        ContextualRules(80, 408, 1) = 111

        ContextualRules(80, 410, 0) = 85
        ContextualRules(80, 410, 1) = 192

        ContextualRules(80, 411, 0) = 82
        ContextualRules(80, 411, 1) = 192

        ContextualRules(80, 412, 0) = 200
        ContextualRules(80, 412, 1) = 82

        ContextualRules(80, 413, 0) = 72
        ContextualRules(80, 413, 1) = 89

        ContextualRules(80, 414, 0) = 79
        ContextualRules(80, 414, 1) = 78

        ContextualRules(80, 417, 0) = 104
        ContextualRules(80, 417, 1) = 89

        ContextualRules(80, 422, 0) = 114
        ContextualRules(80, 422, 1) = 85

        ContextualRules(80, 423, 0) = 107
        ContextualRules(80, 423, 1) = 82

        ContextualRules(80, 424, 0) = 121
        ContextualRules(80, 424, 1) = 205

        ContextualRules(80, 425, 0) = 89
        ContextualRules(80, 425, 1) = 205

        ContextualRules(80, 426, 0) = 101
        ContextualRules(80, 426, 1) = 121

        ContextualRules(80, 427, 0) = 100
        ContextualRules(80, 427, 1) = 121

        ContextualRules(80, 428, 0) = 83
        ContextualRules(80, 428, 1) = 117

        ContextualRules(80, 429, 0) = 121
        ContextualRules(80, 429, 1) = 78

        ContextualRules(80, 431, 0) = 112
        ContextualRules(80, 431, 1) = 82

        ContextualRules(80, 432, 0) = 192
        ContextualRules(80, 432, 1) = 117

        ContextualRules(80, 434, 0) = 110
        ContextualRules(80, 434, 1) = 162

        ContextualRules(80, 444, 0) = 114
        ContextualRules(80, 444, 1) = 117

        ContextualRules(80, 453, 0) = 89
        ContextualRules(80, 453, 1) = 710

        ' First index 81 repeats the 62 block pair for pair.
        ContextualRules(81, 405, 0) = 97
        ContextualRules(81, 405, 1) = 117

        ContextualRules(81, 406, 0) = 69
        ContextualRules(81, 406, 1) = 89

        ContextualRules(81, 407, 0) = 107
        ContextualRules(81, 407, 1) = 121

        ContextualRules(81, 408, 0) = 72
        ContextualRules(81, 408, 1) = 111

        ContextualRules(81, 410, 0) = 85
        ContextualRules(81, 410, 1) = 192

        ContextualRules(81, 411, 0) = 82
        ContextualRules(81, 411, 1) = 192

        ContextualRules(81, 412, 0) = 200
        ContextualRules(81, 412, 1) = 82

        ContextualRules(81, 413, 0) = 72
        ContextualRules(81, 413, 1) = 89

        ContextualRules(81, 414, 0) = 79
        ContextualRules(81, 414, 1) = 78

        ContextualRules(81, 417, 0) = 104
        ContextualRules(81, 417, 1) = 89

        ContextualRules(81, 422, 0) = 114
        ContextualRules(81, 422, 1) = 85

        ContextualRules(81, 423, 0) = 107
        ContextualRules(81, 423, 1) = 82

        ContextualRules(81, 424, 0) = 121
        ContextualRules(81, 424, 1) = 205

        ContextualRules(81, 425, 0) = 89
        ContextualRules(81, 425, 1) = 205

        ContextualRules(81, 426, 0) = 101
        ContextualRules(81, 426, 1) = 121

        ContextualRules(81, 427, 0) = 100
        ContextualRules(81, 427, 1) = 121

        ContextualRules(81, 428, 0) = 83
        ContextualRules(81, 428, 1) = 117

        ContextualRules(81, 429, 0) = 121
        ContextualRules(81, 429, 1) = 78

        ContextualRules(81, 431, 0) = 112
        ContextualRules(81, 431, 1) = 82

        ContextualRules(81, 432, 0) = 192
        ContextualRules(81, 432, 1) = 117

        ContextualRules(81, 434, 0) = 110
        ContextualRules(81, 434, 1) = 162

        ContextualRules(81, 444, 0) = 114
        ContextualRules(81, 444, 1) = 117

        ContextualRules(81, 453, 0) = 89
        ContextualRules(81, 453, 1) = 710

        ' First index 82 repeats the 62 block pair for pair.
        ContextualRules(82, 405, 0) = 97
        ContextualRules(82, 405, 1) = 117

        ContextualRules(82, 406, 0) = 69
        ContextualRules(82, 406, 1) = 89

        ContextualRules(82, 407, 0) = 107
        ContextualRules(82, 407, 1) = 121

        ContextualRules(82, 408, 0) = 72
        ContextualRules(82, 408, 1) = 111

        ContextualRules(82, 410, 0) = 85
        ContextualRules(82, 410, 1) = 192

        ContextualRules(82, 411, 0) = 82
        ContextualRules(82, 411, 1) = 192

        ContextualRules(82, 412, 0) = 200
        ContextualRules(82, 412, 1) = 82

        ContextualRules(82, 413, 0) = 72
        ContextualRules(82, 413, 1) = 89

        ContextualRules(82, 414, 0) = 79
        ContextualRules(82, 414, 1) = 78

        ContextualRules(82, 417, 0) = 104
        ContextualRules(82, 417, 1) = 89

        ContextualRules(82, 422, 0) = 114
        ContextualRules(82, 422, 1) = 85

        ContextualRules(82, 423, 0) = 107
        ContextualRules(82, 423, 1) = 82

        ContextualRules(82, 424, 0) = 121
        ContextualRules(82, 424, 1) = 205

        ContextualRules(82, 425, 0) = 89
        ContextualRules(82, 425, 1) = 205

        ContextualRules(82, 426, 0) = 101
        ContextualRules(82, 426, 1) = 121

        ContextualRules(82, 427, 0) = 100
        ContextualRules(82, 427, 1) = 121

        ContextualRules(82, 428, 0) = 83
        ContextualRules(82, 428, 1) = 117

        ContextualRules(82, 429, 0) = 121
        ContextualRules(82, 429, 1) = 78

        ContextualRules(82, 431, 0) = 112
        ContextualRules(82, 431, 1) = 82

        ContextualRules(82, 432, 0) = 192
        ContextualRules(82, 432, 1) = 117

        ContextualRules(82, 434, 0) = 110
        ContextualRules(82, 434, 1) = 162

        ContextualRules(82, 444, 0) = 114
        ContextualRules(82, 444, 1) = 117

        ContextualRules(82, 453, 0) = 89
        ContextualRules(82, 453, 1) = 710

        ' First index 83 repeats the 62 block pair for pair.
        ContextualRules(83, 405, 0) = 97
        ContextualRules(83, 405, 1) = 117

        ContextualRules(83, 406, 0) = 69
        ContextualRules(83, 406, 1) = 89

        ContextualRules(83, 407, 0) = 107
        ContextualRules(83, 407, 1) = 121

        ContextualRules(83, 408, 0) = 72
        ContextualRules(83, 408, 1) = 111

        ContextualRules(83, 410, 0) = 85
        ContextualRules(83, 410, 1) = 192

        ContextualRules(83, 411, 0) = 82
        ContextualRules(83, 411, 1) = 192

        ContextualRules(83, 412, 0) = 200
        ContextualRules(83, 412, 1) = 82

        ContextualRules(83, 413, 0) = 72
        ContextualRules(83, 413, 1) = 89

        ContextualRules(83, 414, 0) = 79
        ContextualRules(83, 414, 1) = 78

        ContextualRules(83, 417, 0) = 104
        ContextualRules(83, 417, 1) = 89

        ContextualRules(83, 422, 0) = 114
        ContextualRules(83, 422, 1) = 85

        ContextualRules(83, 423, 0) = 107
        ContextualRules(83, 423, 1) = 82

        ContextualRules(83, 424, 0) = 121
        ContextualRules(83, 424, 1) = 205

        ContextualRules(83, 425, 0) = 89
        ContextualRules(83, 425, 1) = 205

        ContextualRules(83, 426, 0) = 101
        ContextualRules(83, 426, 1) = 121

        ContextualRules(83, 427, 0) = 100
        ContextualRules(83, 427, 1) = 121

        ContextualRules(83, 428, 0) = 83
        ContextualRules(83, 428, 1) = 117

        ContextualRules(83, 429, 0) = 121
        ContextualRules(83, 429, 1) = 78

        ContextualRules(83, 431, 0) = 112
        ContextualRules(83, 431, 1) = 82

        ContextualRules(83, 432, 0) = 192
        ContextualRules(83, 432, 1) = 117

        ContextualRules(83, 434, 0) = 110
        ContextualRules(83, 434, 1) = 162

        ContextualRules(83, 444, 0) = 114
        ContextualRules(83, 444, 1) = 117

        ContextualRules(83, 453, 0) = 89
        ContextualRules(83, 453, 1) = 710

        ' First index 84 repeats the 62 block pair for pair.
        ContextualRules(84, 405, 0) = 97
        ContextualRules(84, 405, 1) = 117

        ContextualRules(84, 406, 0) = 69
        ContextualRules(84, 406, 1) = 89

        ContextualRules(84, 407, 0) = 107
        ContextualRules(84, 407, 1) = 121

        ContextualRules(84, 408, 0) = 72
        ContextualRules(84, 408, 1) = 111

        ContextualRules(84, 410, 0) = 85
        ContextualRules(84, 410, 1) = 192

        ContextualRules(84, 411, 0) = 82
        ContextualRules(84, 411, 1) = 192

        ContextualRules(84, 412, 0) = 200
        ContextualRules(84, 412, 1) = 82

        ContextualRules(84, 413, 0) = 72
        ContextualRules(84, 413, 1) = 89

        ContextualRules(84, 414, 0) = 79
        ContextualRules(84, 414, 1) = 78

        ContextualRules(84, 417, 0) = 104
        ContextualRules(84, 417, 1) = 89

        ContextualRules(84, 422, 0) = 114
        ContextualRules(84, 422, 1) = 85

        ContextualRules(84, 423, 0) = 107
        ContextualRules(84, 423, 1) = 82

        ContextualRules(84, 424, 0) = 121
        ContextualRules(84, 424, 1) = 205

        ContextualRules(84, 425, 0) = 89
        ContextualRules(84, 425, 1) = 205

        ContextualRules(84, 426, 0) = 101
        ContextualRules(84, 426, 1) = 121

        ContextualRules(84, 427, 0) = 100
        ContextualRules(84, 427, 1) = 121

        ContextualRules(84, 428, 0) = 83
        ContextualRules(84, 428, 1) = 117

        ContextualRules(84, 429, 0) = 121
        ContextualRules(84, 429, 1) = 78

        ContextualRules(84, 431, 0) = 112
        ContextualRules(84, 431, 1) = 82

        ContextualRules(84, 432, 0) = 192
        ContextualRules(84, 432, 1) = 117

        ContextualRules(84, 434, 0) = 110
        ContextualRules(84, 434, 1) = 162

        ContextualRules(84, 444, 0) = 114
        ContextualRules(84, 444, 1) = 117

        ContextualRules(84, 453, 0) = 89
        ContextualRules(84, 453, 1) = 710

        ' First index 85 repeats the 62 block pair for pair.
        ContextualRules(85, 405, 0) = 97
        ContextualRules(85, 405, 1) = 117

        ContextualRules(85, 406, 0) = 69
        ContextualRules(85, 406, 1) = 89

        ContextualRules(85, 407, 0) = 107
        ContextualRules(85, 407, 1) = 121

        ContextualRules(85, 408, 0) = 72
        ContextualRules(85, 408, 1) = 111

        ContextualRules(85, 410, 0) = 85
        ContextualRules(85, 410, 1) = 192

        ContextualRules(85, 411, 0) = 82
        ContextualRules(85, 411, 1) = 192

        ContextualRules(85, 412, 0) = 200
        ContextualRules(85, 412, 1) = 82

        ContextualRules(85, 413, 0) = 72
        ContextualRules(85, 413, 1) = 89

        ContextualRules(85, 414, 0) = 79
        ContextualRules(85, 414, 1) = 78

        ContextualRules(85, 417, 0) = 104
        ContextualRules(85, 417, 1) = 89

        ContextualRules(85, 422, 0) = 114
        ContextualRules(85, 422, 1) = 85

        ContextualRules(85, 423, 0) = 107
        ContextualRules(85, 423, 1) = 82

        ContextualRules(85, 424, 0) = 121
        ContextualRules(85, 424, 1) = 205

        ContextualRules(85, 425, 0) = 89
        ContextualRules(85, 425, 1) = 205

        ContextualRules(85, 426, 0) = 101
        ContextualRules(85, 426, 1) = 121

        ContextualRules(85, 427, 0) = 100
        ContextualRules(85, 427, 1) = 121

        ContextualRules(85, 428, 0) = 83
        ContextualRules(85, 428, 1) = 117

        ContextualRules(85, 429, 0) = 121
        ContextualRules(85, 429, 1) = 78

        ContextualRules(85, 431, 0) = 112
        ContextualRules(85, 431, 1) = 82

        ContextualRules(85, 432, 0) = 192
        ContextualRules(85, 432, 1) = 117

        ContextualRules(85, 434, 0) = 110
        ContextualRules(85, 434, 1) = 162

        ContextualRules(85, 444, 0) = 114
        ContextualRules(85, 444, 1) = 117

        ContextualRules(85, 453, 0) = 89
        ContextualRules(85, 453, 1) = 710

        ' First index 86 repeats the 62 block pair for pair.
        ContextualRules(86, 405, 0) = 97
        ContextualRules(86, 405, 1) = 117

        ContextualRules(86, 406, 0) = 69
        ContextualRules(86, 406, 1) = 89

        ContextualRules(86, 407, 0) = 107
        ContextualRules(86, 407, 1) = 121

        ContextualRules(86, 408, 0) = 72
        ContextualRules(86, 408, 1) = 111

        ContextualRules(86, 410, 0) = 85
        ContextualRules(86, 410, 1) = 192

        ContextualRules(86, 411, 0) = 82
        ContextualRules(86, 411, 1) = 192

        ContextualRules(86, 412, 0) = 200
        ContextualRules(86, 412, 1) = 82

        ContextualRules(86, 413, 0) = 72
        ContextualRules(86, 413, 1) = 89

        ContextualRules(86, 414, 0) = 79
        ContextualRules(86, 414, 1) = 78

        ContextualRules(86, 417, 0) = 104
        ContextualRules(86, 417, 1) = 89

        ContextualRules(86, 422, 0) = 114
        ContextualRules(86, 422, 1) = 85

        ContextualRules(86, 423, 0) = 107
        ContextualRules(86, 423, 1) = 82

        ContextualRules(86, 424, 0) = 121
        ContextualRules(86, 424, 1) = 205

        ContextualRules(86, 425, 0) = 89
        ContextualRules(86, 425, 1) = 205

        ContextualRules(86, 426, 0) = 101
        ContextualRules(86, 426, 1) = 121

        ContextualRules(86, 427, 0) = 100
        ContextualRules(86, 427, 1) = 121

        ContextualRules(86, 428, 0) = 83
        ContextualRules(86, 428, 1) = 117

        ContextualRules(86, 429, 0) = 121
        ContextualRules(86, 429, 1) = 78

        ContextualRules(86, 431, 0) = 112
        ContextualRules(86, 431, 1) = 82

        ContextualRules(86, 432, 0) = 192
        ContextualRules(86, 432, 1) = 117

        ContextualRules(86, 434, 0) = 110
        ContextualRules(86, 434, 1) = 162

        ContextualRules(86, 444, 0) = 114
        ContextualRules(86, 444, 1) = 117

        ContextualRules(86, 453, 0) = 89
        ContextualRules(86, 453, 1) = 710

        ' First index 87 repeats the 62 block pair for pair.
        ContextualRules(87, 405, 0) = 97
        ContextualRules(87, 405, 1) = 117

        ContextualRules(87, 406, 0) = 69
        ContextualRules(87, 406, 1) = 89

        ContextualRules(87, 407, 0) = 107
        ContextualRules(87, 407, 1) = 121

        ContextualRules(87, 408, 0) = 72
        ContextualRules(87, 408, 1) = 111

        ContextualRules(87, 410, 0) = 85
        ContextualRules(87, 410, 1) = 192

        ContextualRules(87, 411, 0) = 82
        ContextualRules(87, 411, 1) = 192

        ContextualRules(87, 412, 0) = 200
        ContextualRules(87, 412, 1) = 82

        ContextualRules(87, 413, 0) = 72
        ContextualRules(87, 413, 1) = 89

        ContextualRules(87, 414, 0) = 79
        ContextualRules(87, 414, 1) = 78

        ContextualRules(87, 417, 0) = 104
        ContextualRules(87, 417, 1) = 89

        ContextualRules(87, 422, 0) = 114
        ContextualRules(87, 422, 1) = 85

        ContextualRules(87, 423, 0) = 107
        ContextualRules(87, 423, 1) = 82

        ContextualRules(87, 424, 0) = 121
        ContextualRules(87, 424, 1) = 205

        ContextualRules(87, 425, 0) = 89
        ContextualRules(87, 425, 1) = 205

        ContextualRules(87, 426, 0) = 101
        ContextualRules(87, 426, 1) = 121

        ContextualRules(87, 427, 0) = 100
        ContextualRules(87, 427, 1) = 121

        ContextualRules(87, 428, 0) = 83
        ContextualRules(87, 428, 1) = 117

        ContextualRules(87, 429, 0) = 121
        ContextualRules(87, 429, 1) = 78

        ContextualRules(87, 431, 0) = 112
        ContextualRules(87, 431, 1) = 82

        ContextualRules(87, 432, 0) = 192
        ContextualRules(87, 432, 1) = 117

        ContextualRules(87, 434, 0) = 110
        ContextualRules(87, 434, 1) = 162

        ContextualRules(87, 444, 0) = 114
        ContextualRules(87, 444, 1) = 117

        ContextualRules(87, 453, 0) = 89
        ContextualRules(87, 453, 1) = 710

        ' First index 88 repeats the 62 block pair for pair.
        ContextualRules(88, 405, 0) = 97
        ContextualRules(88, 405, 1) = 117

        ContextualRules(88, 406, 0) = 69
        ContextualRules(88, 406, 1) = 89

        ContextualRules(88, 407, 0) = 107
        ContextualRules(88, 407, 1) = 121

        ContextualRules(88, 408, 0) = 72
        ContextualRules(88, 408, 1) = 111

        ContextualRules(88, 410, 0) = 85
        ContextualRules(88, 410, 1) = 192

        ContextualRules(88, 411, 0) = 82
        ContextualRules(88, 411, 1) = 192

        ContextualRules(88, 412, 0) = 200
        ContextualRules(88, 412, 1) = 82

        ContextualRules(88, 413, 0) = 72
        ContextualRules(88, 413, 1) = 89

        ContextualRules(88, 414, 0) = 79
        ContextualRules(88, 414, 1) = 78

        ContextualRules(88, 417, 0) = 104
        ContextualRules(88, 417, 1) = 89

        ContextualRules(88, 422, 0) = 114
        ContextualRules(88, 422, 1) = 85

        ContextualRules(88, 423, 0) = 107
        ContextualRules(88, 423, 1) = 82

        ContextualRules(88, 424, 0) = 121
        ContextualRules(88, 424, 1) = 205

        ContextualRules(88, 425, 0) = 89
        ContextualRules(88, 425, 1) = 205

        ContextualRules(88, 426, 0) = 101
        ContextualRules(88, 426, 1) = 121

        ContextualRules(88, 427, 0) = 100
        ContextualRules(88, 427, 1) = 121

        ContextualRules(88, 428, 0) = 83
        ContextualRules(88, 428, 1) = 117

        ContextualRules(88, 429, 0) = 121
        ContextualRules(88, 429, 1) = 78

        ContextualRules(88, 431, 0) = 112
        ContextualRules(88, 431, 1) = 82

        ContextualRules(88, 432, 0) = 192
        ContextualRules(88, 432, 1) = 117

        ContextualRules(88, 434, 0) = 110
        ContextualRules(88, 434, 1) = 162

        ContextualRules(88, 444, 0) = 114
        ContextualRules(88, 444, 1) = 117

        ContextualRules(88, 453, 0) = 89
        ContextualRules(88, 453, 1) = 710

        ' First index 89 repeats the 62 block pair for pair.
        ContextualRules(89, 405, 0) = 97
        ContextualRules(89, 405, 1) = 117

        ContextualRules(89, 406, 0) = 69
        ContextualRules(89, 406, 1) = 89

        ContextualRules(89, 407, 0) = 107
        ContextualRules(89, 407, 1) = 121

        ContextualRules(89, 408, 0) = 72
        ContextualRules(89, 408, 1) = 111

        ContextualRules(89, 410, 0) = 85
        ContextualRules(89, 410, 1) = 192

        ContextualRules(89, 411, 0) = 82
        ContextualRules(89, 411, 1) = 192

        ContextualRules(89, 412, 0) = 200
        ContextualRules(89, 412, 1) = 82

        ContextualRules(89, 413, 0) = 72
        ContextualRules(89, 413, 1) = 89

        ContextualRules(89, 414, 0) = 79
        ContextualRules(89, 414, 1) = 78

        ContextualRules(89, 417, 0) = 104
        ContextualRules(89, 417, 1) = 89

        ContextualRules(89, 422, 0) = 114
        ContextualRules(89, 422, 1) = 85

        ContextualRules(89, 423, 0) = 107
        ContextualRules(89, 423, 1) = 82

        ContextualRules(89, 424, 0) = 121
        ContextualRules(89, 424, 1) = 205

        ContextualRules(89, 425, 0) = 89
        ContextualRules(89, 425, 1) = 205

        ContextualRules(89, 426, 0) = 101
        ContextualRules(89, 426, 1) = 121

        ContextualRules(89, 427, 0) = 100
        ContextualRules(89, 427, 1) = 121

        ContextualRules(89, 428, 0) = 83
        ContextualRules(89, 428, 1) = 117

        ContextualRules(89, 429, 0) = 121
        ContextualRules(89, 429, 1) = 78

        ContextualRules(89, 431, 0) = 112
        ContextualRules(89, 431, 1) = 82

        ContextualRules(89, 432, 0) = 192
        ContextualRules(89, 432, 1) = 117

        ContextualRules(89, 434, 0) = 110
        ContextualRules(89, 434, 1) = 162

        ContextualRules(89, 444, 0) = 114
        ContextualRules(89, 444, 1) = 117

        ContextualRules(89, 453, 0) = 89
        ContextualRules(89, 453, 1) = 710

        ' First index 90 repeats the 62 block pair for pair.
        ContextualRules(90, 405, 0) = 97
        ContextualRules(90, 405, 1) = 117

        ContextualRules(90, 406, 0) = 69
        ContextualRules(90, 406, 1) = 89

        ContextualRules(90, 407, 0) = 107
        ContextualRules(90, 407, 1) = 121

        ContextualRules(90, 408, 0) = 72
        ContextualRules(90, 408, 1) = 111

        ContextualRules(90, 410, 0) = 85
        ContextualRules(90, 410, 1) = 192

        ContextualRules(90, 411, 0) = 82
        ContextualRules(90, 411, 1) = 192

        ContextualRules(90, 412, 0) = 200
        ContextualRules(90, 412, 1) = 82

        ContextualRules(90, 413, 0) = 72
        ContextualRules(90, 413, 1) = 89

        ContextualRules(90, 414, 0) = 79
        ContextualRules(90, 414, 1) = 78

        ContextualRules(90, 417, 0) = 104
        ContextualRules(90, 417, 1) = 89

        ContextualRules(90, 422, 0) = 114
        ContextualRules(90, 422, 1) = 85

        ContextualRules(90, 423, 0) = 107
        ContextualRules(90, 423, 1) = 82

        ContextualRules(90, 424, 0) = 121
        ContextualRules(90, 424, 1) = 205

        ContextualRules(90, 425, 0) = 89
        ContextualRules(90, 425, 1) = 205

        ContextualRules(90, 426, 0) = 101
        ContextualRules(90, 426, 1) = 121

        ContextualRules(90, 427, 0) = 100
        ContextualRules(90, 427, 1) = 121

        ContextualRules(90, 428, 0) = 83
        ContextualRules(90, 428, 1) = 117

        ContextualRules(90, 429, 0) = 121
        ContextualRules(90, 429, 1) = 78

        ContextualRules(90, 431, 0) = 112
        ContextualRules(90, 431, 1) = 82

        ContextualRules(90, 432, 0) = 192
        ContextualRules(90, 432, 1) = 117

        ContextualRules(90, 434, 0) = 110
        ContextualRules(90, 434, 1) = 162

        ContextualRules(90, 444, 0) = 114
        ContextualRules(90, 444, 1) = 117

        ContextualRules(90, 453, 0) = 89
        ContextualRules(90, 453, 1) = 710

        ' First index 91 repeats the 62 block pair for pair.
        ContextualRules(91, 405, 0) = 97
        ContextualRules(91, 405, 1) = 117

        ContextualRules(91, 406, 0) = 69
        ContextualRules(91, 406, 1) = 89

        ContextualRules(91, 407, 0) = 107
        ContextualRules(91, 407, 1) = 121

        ContextualRules(91, 408, 0) = 72
        ContextualRules(91, 408, 1) = 111

        ContextualRules(91, 410, 0) = 85
        ContextualRules(91, 410, 1) = 192

        ContextualRules(91, 411, 0) = 82
        ContextualRules(91, 411, 1) = 192

        ContextualRules(91, 412, 0) = 200
        ContextualRules(91, 412, 1) = 82

        ContextualRules(91, 413, 0) = 72
        ContextualRules(91, 413, 1) = 89

        ContextualRules(91, 414, 0) = 79
        ContextualRules(91, 414, 1) = 78

        ContextualRules(91, 417, 0) = 104
        ContextualRules(91, 417, 1) = 89

        ContextualRules(91, 422, 0) = 114
        ContextualRules(91, 422, 1) = 85

        ContextualRules(91, 423, 0) = 107
        ContextualRules(91, 423, 1) = 82

        ContextualRules(91, 424, 0) = 121
        ContextualRules(91, 424, 1) = 205

        ContextualRules(91, 425, 0) = 89
        ContextualRules(91, 425, 1) = 205

        ContextualRules(91, 426, 0) = 101
        ContextualRules(91, 426, 1) = 121

        ContextualRules(91, 427, 0) = 100
        ContextualRules(91, 427, 1) = 121

        ContextualRules(91, 428, 0) = 83
        ContextualRules(91, 428, 1) = 117

        ContextualRules(91, 429, 0) = 121
        ContextualRules(91, 429, 1) = 78

        ContextualRules(91, 431, 0) = 112
        ContextualRules(91, 431, 1) = 82

        ContextualRules(91, 432, 0) = 192
        ContextualRules(91, 432, 1) = 117

        ContextualRules(91, 434, 0) = 110
        ContextualRules(91, 434, 1) = 162

        ContextualRules(91, 444, 0) = 114
        ContextualRules(91, 444, 1) = 117

        ContextualRules(91, 453, 0) = 89
        ContextualRules(91, 453, 1) = 710

        ' First index 92 repeats the 62 block pair for pair.
        ContextualRules(92, 405, 0) = 97
        ContextualRules(92, 405, 1) = 117

        ContextualRules(92, 406, 0) = 69
        ContextualRules(92, 406, 1) = 89

        ContextualRules(92, 407, 0) = 107
        ContextualRules(92, 407, 1) = 121

        ContextualRules(92, 408, 0) = 72
        ContextualRules(92, 408, 1) = 111

        ContextualRules(92, 410, 0) = 85
        ContextualRules(92, 410, 1) = 192

        ContextualRules(92, 411, 0) = 82
        ContextualRules(92, 411, 1) = 192

        ContextualRules(92, 412, 0) = 200
        ContextualRules(92, 412, 1) = 82

        ContextualRules(92, 413, 0) = 72
        ContextualRules(92, 413, 1) = 89

        ContextualRules(92, 414, 0) = 79
        ContextualRules(92, 414, 1) = 78

        ContextualRules(92, 417, 0) = 104
        ContextualRules(92, 417, 1) = 89

        ContextualRules(92, 422, 0) = 114
        ContextualRules(92, 422, 1) = 85

        ContextualRules(92, 423, 0) = 107
        ContextualRules(92, 423, 1) = 82

        ContextualRules(92, 424, 0) = 121
        ContextualRules(92, 424, 1) = 205

        ContextualRules(92, 425, 0) = 89
        ContextualRules(92, 425, 1) = 205

        ContextualRules(92, 426, 0) = 101
        ContextualRules(92, 426, 1) = 121

        ContextualRules(92, 427, 0) = 100
        ContextualRules(92, 427, 1) = 121

        ContextualRules(92, 428, 0) = 83
        ContextualRules(92, 428, 1) = 117

        ContextualRules(92, 429, 0) = 121
        ContextualRules(92, 429, 1) = 78

        ContextualRules(92, 431, 0) = 112
        ContextualRules(92, 431, 1) = 82

        ContextualRules(92, 432, 0) = 192
        ContextualRules(92, 432, 1) = 117

        ContextualRules(92, 434, 0) = 110
        ContextualRules(92, 434, 1) = 162

        ContextualRules(92, 444, 0) = 114
        ContextualRules(92, 444, 1) = 117

        ContextualRules(92, 453, 0) = 89
        ContextualRules(92, 453, 1) = 710

        ' First index 93 repeats the 62 block pair for pair.
        ContextualRules(93, 405, 0) = 97
        ContextualRules(93, 405, 1) = 117

        ContextualRules(93, 406, 0) = 69
        ContextualRules(93, 406, 1) = 89

        ContextualRules(93, 407, 0) = 107
        ContextualRules(93, 407, 1) = 121

        ContextualRules(93, 408, 0) = 72
        ContextualRules(93, 408, 1) = 111

        ContextualRules(93, 410, 0) = 85
        ContextualRules(93, 410, 1) = 192

        ContextualRules(93, 411, 0) = 82
        ContextualRules(93, 411, 1) = 192

        ContextualRules(93, 412, 0) = 200
        ContextualRules(93, 412, 1) = 82

        ContextualRules(93, 413, 0) = 72
        ContextualRules(93, 413, 1) = 89

        ContextualRules(93, 414, 0) = 79
        ContextualRules(93, 414, 1) = 78

        ContextualRules(93, 417, 0) = 104
        ContextualRules(93, 417, 1) = 89

        ContextualRules(93, 422, 0) = 114
        ContextualRules(93, 422, 1) = 85

        ContextualRules(93, 423, 0) = 107
        ContextualRules(93, 423, 1) = 82

        ContextualRules(93, 424, 0) = 121
        ContextualRules(93, 424, 1) = 205

        ContextualRules(93, 425, 0) = 89
        ContextualRules(93, 425, 1) = 205

        ContextualRules(93, 426, 0) = 101
        ContextualRules(93, 426, 1) = 121

        ContextualRules(93, 427, 0) = 100
        ContextualRules(93, 427, 1) = 121

        ContextualRules(93, 428, 0) = 83
        ContextualRules(93, 428, 1) = 117

        ContextualRules(93, 429, 0) = 121
        ContextualRules(93, 429, 1) = 78

        ContextualRules(93, 431, 0) = 112
        ContextualRules(93, 431, 1) = 82

        ContextualRules(93, 432, 0) = 192
        ContextualRules(93, 432, 1) = 117

        ContextualRules(93, 434, 0) = 110
        ContextualRules(93, 434, 1) = 162

        ContextualRules(93, 444, 0) = 114
        ContextualRules(93, 444, 1) = 117

        ContextualRules(93, 453, 0) = 89
        ContextualRules(93, 453, 1) = 710

        ' First index 94 repeats the 62 block pair for pair.
        ContextualRules(94, 405, 0) = 97
        ContextualRules(94, 405, 1) = 117

        ContextualRules(94, 406, 0) = 69
        ContextualRules(94, 406, 1) = 89

        ContextualRules(94, 407, 0) = 107
        ContextualRules(94, 407, 1) = 121

        ContextualRules(94, 408, 0) = 72
        ContextualRules(94, 408, 1) = 111

        ContextualRules(94, 410, 0) = 85
        ContextualRules(94, 410, 1) = 192

        ContextualRules(94, 411, 0) = 82
        ContextualRules(94, 411, 1) = 192

        ContextualRules(94, 412, 0) = 200
        ContextualRules(94, 412, 1) = 82

        ContextualRules(94, 413, 0) = 72
        ContextualRules(94, 413, 1) = 89

        ContextualRules(94, 414, 0) = 79
        ContextualRules(94, 414, 1) = 78

        ContextualRules(94, 417, 0) = 104
        ContextualRules(94, 417, 1) = 89

        ContextualRules(94, 422, 0) = 114
        ContextualRules(94, 422, 1) = 85

        ContextualRules(94, 423, 0) = 107
        ContextualRules(94, 423, 1) = 82

        ContextualRules(94, 424, 0) = 121
        ContextualRules(94, 424, 1) = 205

        ContextualRules(94, 425, 0) = 89
        ContextualRules(94, 425, 1) = 205

        ContextualRules(94, 426, 0) = 101
        ContextualRules(94, 426, 1) = 121

        ContextualRules(94, 427, 0) = 100
        ContextualRules(94, 427, 1) = 121

        ContextualRules(94, 428, 0) = 83
        ContextualRules(94, 428, 1) = 117

        ContextualRules(94, 429, 0) = 121
        ContextualRules(94, 429, 1) = 78

        ContextualRules(94, 431, 0) = 112
        ContextualRules(94, 431, 1) = 82

        ContextualRules(94, 432, 0) = 192
        ContextualRules(94, 432, 1) = 117

        ContextualRules(94, 434, 0) = 110
        ContextualRules(94, 434, 1) = 162

        ContextualRules(94, 444, 0) = 114
        ContextualRules(94, 444, 1) = 117

        ContextualRules(94, 453, 0) = 89
        ContextualRules(94, 453, 1) = 710

        ' First index 95 repeats the 62 block pair for pair.
        ContextualRules(95, 405, 0) = 97
        ContextualRules(95, 405, 1) = 117

        ContextualRules(95, 406, 0) = 69
        ContextualRules(95, 406, 1) = 89

        ContextualRules(95, 407, 0) = 107
        ContextualRules(95, 407, 1) = 121

        ContextualRules(95, 408, 0) = 72
        ContextualRules(95, 408, 1) = 111

        ContextualRules(95, 410, 0) = 85
        ContextualRules(95, 410, 1) = 192

        ContextualRules(95, 411, 0) = 82
        ContextualRules(95, 411, 1) = 192

        ContextualRules(95, 412, 0) = 200
        ContextualRules(95, 412, 1) = 82

        ContextualRules(95, 413, 0) = 72
        ContextualRules(95, 413, 1) = 89

        ContextualRules(95, 414, 0) = 79
        ContextualRules(95, 414, 1) = 78

        ContextualRules(95, 417, 0) = 104
        ContextualRules(95, 417, 1) = 89

        ContextualRules(95, 422, 0) = 114
        ContextualRules(95, 422, 1) = 85

        ContextualRules(95, 423, 0) = 107
        ContextualRules(95, 423, 1) = 82

        ContextualRules(95, 424, 0) = 121
        ContextualRules(95, 424, 1) = 205

        ContextualRules(95, 425, 0) = 89
        ContextualRules(95, 425, 1) = 205

        ContextualRules(95, 426, 0) = 101
        ContextualRules(95, 426, 1) = 121

        ContextualRules(95, 427, 0) = 100
        ContextualRules(95, 427, 1) = 121

        ContextualRules(95, 428, 0) = 83
        ContextualRules(95, 428, 1) = 117

        ContextualRules(95, 429, 0) = 121
        ContextualRules(95, 429, 1) = 78

        ContextualRules(95, 431, 0) = 112
        ContextualRules(95, 431, 1) = 82

        ContextualRules(95, 432, 0) = 192
        ContextualRules(95, 432, 1) = 117

        ContextualRules(95, 434, 0) = 110
        ContextualRules(95, 434, 1) = 162

        ContextualRules(95, 444, 0) = 114
        ContextualRules(95, 444, 1) = 117

        ContextualRules(95, 453, 0) = 89
        ContextualRules(95, 453, 1) = 710

        ' First index 96 repeats the 62 block pair for pair.
        ContextualRules(96, 405, 0) = 97
        ContextualRules(96, 405, 1) = 117

        ContextualRules(96, 406, 0) = 69
        ContextualRules(96, 406, 1) = 89

        ContextualRules(96, 407, 0) = 107
        ContextualRules(96, 407, 1) = 121

        ContextualRules(96, 408, 0) = 72
        ContextualRules(96, 408, 1) = 111

        ContextualRules(96, 410, 0) = 85
        ContextualRules(96, 410, 1) = 192

        ContextualRules(96, 411, 0) = 82
        ContextualRules(96, 411, 1) = 192

        ContextualRules(96, 412, 0) = 200
        ContextualRules(96, 412, 1) = 82

        ContextualRules(96, 413, 0) = 72
        ContextualRules(96, 413, 1) = 89

        ContextualRules(96, 414, 0) = 79
        ContextualRules(96, 414, 1) = 78

        ContextualRules(96, 417, 0) = 104
        ContextualRules(96, 417, 1) = 89

        ContextualRules(96, 422, 0) = 114
        ContextualRules(96, 422, 1) = 85

        ContextualRules(96, 423, 0) = 107
        ContextualRules(96, 423, 1) = 82

        ContextualRules(96, 424, 0) = 121
        ContextualRules(96, 424, 1) = 205

        ContextualRules(96, 425, 0) = 89
        ContextualRules(96, 425, 1) = 205

        ContextualRules(96, 426, 0) = 101
        ContextualRules(96, 426, 1) = 121

        ContextualRules(96, 427, 0) = 100
        ContextualRules(96, 427, 1) = 121

        ContextualRules(96, 428, 0) = 83
        ContextualRules(96, 428, 1) = 117

        ContextualRules(96, 429, 0) = 121
        ContextualRules(96, 429, 1) = 78

        ContextualRules(96, 431, 0) = 112
        ContextualRules(96, 431, 1) = 82

        ContextualRules(96, 432, 0) = 192
        ContextualRules(96, 432, 1) = 117

        ContextualRules(96, 434, 0) = 110
        ContextualRules(96, 434, 1) = 162

        ContextualRules(96, 444, 0) = 114
        ContextualRules(96, 444, 1) = 117

        ContextualRules(96, 453, 0) = 89
        ContextualRules(96, 453, 1) = 710

        ' First index 97 repeats the 62 block pair for pair.
        ContextualRules(97, 405, 0) = 97
        ContextualRules(97, 405, 1) = 117

        ContextualRules(97, 406, 0) = 69
        ContextualRules(97, 406, 1) = 89

        ContextualRules(97, 407, 0) = 107
        ContextualRules(97, 407, 1) = 121

        ContextualRules(97, 408, 0) = 72
        ContextualRules(97, 408, 1) = 111

        ContextualRules(97, 410, 0) = 85
        ContextualRules(97, 410, 1) = 192

        ContextualRules(97, 411, 0) = 82
        ContextualRules(97, 411, 1) = 192

        ContextualRules(97, 412, 0) = 200
        ContextualRules(97, 412, 1) = 82

        ContextualRules(97, 413, 0) = 72
        ContextualRules(97, 413, 1) = 89

        ContextualRules(97, 414, 0) = 79
        ContextualRules(97, 414, 1) = 78

        ContextualRules(97, 417, 0) = 104
        ContextualRules(97, 417, 1) = 89

        ContextualRules(97, 422, 0) = 114
        ContextualRules(97, 422, 1) = 85

        ContextualRules(97, 423, 0) = 107
        ContextualRules(97, 423, 1) = 82

        ContextualRules(97, 424, 0) = 121
        ContextualRules(97, 424, 1) = 205

        ContextualRules(97, 425, 0) = 89
        ContextualRules(97, 425, 1) = 205

        ContextualRules(97, 426, 0) = 101
        ContextualRules(97, 426, 1) = 121

        ContextualRules(97, 427, 0) = 100
        ContextualRules(97, 427, 1) = 121

        ContextualRules(97, 428, 0) = 83
        ContextualRules(97, 428, 1) = 117

        ContextualRules(97, 429, 0) = 121
        ContextualRules(97, 429, 1) = 78

        ContextualRules(97, 431, 0) = 112
        ContextualRules(97, 431, 1) = 82

        ContextualRules(97, 432, 0) = 192
        ContextualRules(97, 432, 1) = 117

        ContextualRules(97, 434, 0) = 110
        ContextualRules(97, 434, 1) = 162

        ContextualRules(97, 444, 0) = 114
        ContextualRules(97, 444, 1) = 117

        ContextualRules(97, 453, 0) = 89
        ContextualRules(97, 453, 1) = 710

        ' First index 98 repeats the 62 block pair for pair.
        ContextualRules(98, 405, 0) = 97
        ContextualRules(98, 405, 1) = 117

        ContextualRules(98, 406, 0) = 69
        ContextualRules(98, 406, 1) = 89

        ContextualRules(98, 407, 0) = 107
        ContextualRules(98, 407, 1) = 121

        ContextualRules(98, 408, 0) = 72
        ContextualRules(98, 408, 1) = 111

        ContextualRules(98, 410, 0) = 85
        ContextualRules(98, 410, 1) = 192

        ContextualRules(98, 411, 0) = 82
        ContextualRules(98, 411, 1) = 192

        ContextualRules(98, 412, 0) = 200
        ContextualRules(98, 412, 1) = 82

        ContextualRules(98, 413, 0) = 72
        ContextualRules(98, 413, 1) = 89

        ContextualRules(98, 414, 0) = 79
        ContextualRules(98, 414, 1) = 78

        ContextualRules(98, 417, 0) = 104
        ContextualRules(98, 417, 1) = 89

        ContextualRules(98, 422, 0) = 114
        ContextualRules(98, 422, 1) = 85

        ContextualRules(98, 423, 0) = 107
        ContextualRules(98, 423, 1) = 82

        ContextualRules(98, 424, 0) = 121
        ContextualRules(98, 424, 1) = 205

        ContextualRules(98, 425, 0) = 89
        ContextualRules(98, 425, 1) = 205

        ContextualRules(98, 426, 0) = 101
        ContextualRules(98, 426, 1) = 121

        ContextualRules(98, 427, 0) = 100
        ContextualRules(98, 427, 1) = 121

        ContextualRules(98, 428, 0) = 83
        ContextualRules(98, 428, 1) = 117

        ContextualRules(98, 429, 0) = 121
        ContextualRules(98, 429, 1) = 78

        ContextualRules(98, 431, 0) = 112
        ContextualRules(98, 431, 1) = 82

        ContextualRules(98, 432, 0) = 192
        ContextualRules(98, 432, 1) = 117

        ContextualRules(98, 434, 0) = 110
        ContextualRules(98, 434, 1) = 162

        ContextualRules(98, 444, 0) = 114
        ContextualRules(98, 444, 1) = 117

        ContextualRules(98, 453, 0) = 89
        ContextualRules(98, 453, 1) = 710

        ' First index 99 repeats the 62 block pair for pair.
        ContextualRules(99, 405, 0) = 97
        ContextualRules(99, 405, 1) = 117

        ContextualRules(99, 406, 0) = 69
        ContextualRules(99, 406, 1) = 89

        ContextualRules(99, 407, 0) = 107
        ContextualRules(99, 407, 1) = 121

        ContextualRules(99, 408, 0) = 72
        ContextualRules(99, 408, 1) = 111

        ContextualRules(99, 410, 0) = 85
        ContextualRules(99, 410, 1) = 192

        ContextualRules(99, 411, 0) = 82
        ContextualRules(99, 411, 1) = 192

        ContextualRules(99, 412, 0) = 200
        ContextualRules(99, 412, 1) = 82

        ContextualRules(99, 413, 0) = 72
        ContextualRules(99, 413, 1) = 89

        ContextualRules(99, 414, 0) = 79
        ContextualRules(99, 414, 1) = 78

        ContextualRules(99, 417, 0) = 104
        ContextualRules(99, 417, 1) = 89

        ContextualRules(99, 422, 0) = 114
        ContextualRules(99, 422, 1) = 85

        ContextualRules(99, 423, 0) = 107
        ContextualRules(99, 423, 1) = 82

        ContextualRules(99, 424, 0) = 121
        ContextualRules(99, 424, 1) = 205

        ContextualRules(99, 425, 0) = 89
        ContextualRules(99, 425, 1) = 205

        ContextualRules(99, 426, 0) = 101
        ContextualRules(99, 426, 1) = 121

        ContextualRules(99, 427, 0) = 100
        ContextualRules(99, 427, 1) = 121

        ContextualRules(99, 428, 0) = 83
        ContextualRules(99, 428, 1) = 117

        ContextualRules(99, 429, 0) = 121
        ContextualRules(99, 429, 1) = 78

        ContextualRules(99, 431, 0) = 112
        ContextualRules(99, 431, 1) = 82

        ContextualRules(99, 432, 0) = 192
        ContextualRules(99, 432, 1) = 117

        ContextualRules(99, 434, 0) = 110
        ContextualRules(99, 434, 1) = 162

        ContextualRules(99, 444, 0) = 114
        ContextualRules(99, 444, 1) = 117

        ContextualRules(99, 453, 0) = 89
        ContextualRules(99, 453, 1) = 710

        ' First index 100 repeats the 62 block pair for pair.
        ContextualRules(100, 405, 0) = 97
        ContextualRules(100, 405, 1) = 117

        ContextualRules(100, 406, 0) = 69
        ContextualRules(100, 406, 1) = 89

        ContextualRules(100, 407, 0) = 107
        ContextualRules(100, 407, 1) = 121

        ContextualRules(100, 408, 0) = 72
        ContextualRules(100, 408, 1) = 111

        ContextualRules(100, 410, 0) = 85
        ContextualRules(100, 410, 1) = 192

        ContextualRules(100, 411, 0) = 82
        ContextualRules(100, 411, 1) = 192

        ContextualRules(100, 412, 0) = 200
        ContextualRules(100, 412, 1) = 82

        ContextualRules(100, 413, 0) = 72
        ContextualRules(100, 413, 1) = 89

        ContextualRules(100, 414, 0) = 79
        ContextualRules(100, 414, 1) = 78

        ContextualRules(100, 417, 0) = 104
        ContextualRules(100, 417, 1) = 89

        ContextualRules(100, 422, 0) = 114
        ContextualRules(100, 422, 1) = 85

        ContextualRules(100, 423, 0) = 107
        ContextualRules(100, 423, 1) = 82

        ContextualRules(100, 424, 0) = 121
        ContextualRules(100, 424, 1) = 205

        ContextualRules(100, 425, 0) = 89
        ContextualRules(100, 425, 1) = 205

        ContextualRules(100, 426, 0) = 101
        ContextualRules(100, 426, 1) = 121

        ContextualRules(100, 427, 0) = 100
        ContextualRules(100, 427, 1) = 121

        ContextualRules(100, 428, 0) = 83
        ContextualRules(100, 428, 1) = 117

        ContextualRules(100, 429, 0) = 121
        ContextualRules(100, 429, 1) = 78

        ContextualRules(100, 431, 0) = 112
        ContextualRules(100, 431, 1) = 82

        ContextualRules(100, 432, 0) = 192
        ContextualRules(100, 432, 1) = 117

        ContextualRules(100, 434, 0) = 110
        ContextualRules(100, 434, 1) = 162

        ContextualRules(100, 444, 0) = 114
        ContextualRules(100, 444, 1) = 117

        ContextualRules(100, 453, 0) = 89
        ContextualRules(100, 453, 1) = 710

        ' First index 101 repeats the 62 block pair for pair.
        ContextualRules(101, 405, 0) = 97
        ContextualRules(101, 405, 1) = 117

        ContextualRules(101, 406, 0) = 69
        ContextualRules(101, 406, 1) = 89

        ContextualRules(101, 407, 0) = 107
        ContextualRules(101, 407, 1) = 121

        ContextualRules(101, 408, 0) = 72
        ContextualRules(101, 408, 1) = 111

        ContextualRules(101, 410, 0) = 85
        ContextualRules(101, 410, 1) = 192

        ContextualRules(101, 411, 0) = 82
        ContextualRules(101, 411, 1) = 192

        ContextualRules(101, 412, 0) = 200
        ContextualRules(101, 412, 1) = 82

        ContextualRules(101, 413, 0) = 72
        ContextualRules(101, 413, 1) = 89

        ContextualRules(101, 414, 0) = 79
        ContextualRules(101, 414, 1) = 78

        ContextualRules(101, 417, 0) = 104
        ContextualRules(101, 417, 1) = 89

        ContextualRules(101, 422, 0) = 114
        ContextualRules(101, 422, 1) = 85

        ContextualRules(101, 423, 0) = 107
        ContextualRules(101, 423, 1) = 82

        ContextualRules(101, 424, 0) = 121
        ContextualRules(101, 424, 1) = 205

        ContextualRules(101, 425, 0) = 89
        ContextualRules(101, 425, 1) = 205

        ContextualRules(101, 426, 0) = 101
        ContextualRules(101, 426, 1) = 121

        ContextualRules(101, 427, 0) = 100
        ContextualRules(101, 427, 1) = 121

        ContextualRules(101, 428, 0) = 83
        ContextualRules(101, 428, 1) = 117

        ContextualRules(101, 429, 0) = 121
        ContextualRules(101, 429, 1) = 78

        ContextualRules(101, 431, 0) = 112
        ContextualRules(101, 431, 1) = 82

        ContextualRules(101, 432, 0) = 192
        ContextualRules(101, 432, 1) = 117

        ContextualRules(101, 434, 0) = 110
        ContextualRules(101, 434, 1) = 162

        ContextualRules(101, 444, 0) = 114
        ContextualRules(101, 444, 1) = 117

        ContextualRules(101, 453, 0) = 89
        ContextualRules(101, 453, 1) = 710

        ' First index 102 is the last copy of the 62 block. 103 through 108 get no pairs here.
        ContextualRules(102, 405, 0) = 97
        ContextualRules(102, 405, 1) = 117

        ContextualRules(102, 406, 0) = 69
        ContextualRules(102, 406, 1) = 89

        ContextualRules(102, 407, 0) = 107
        ContextualRules(102, 407, 1) = 121

        ContextualRules(102, 408, 0) = 72
        ContextualRules(102, 408, 1) = 111

        ContextualRules(102, 410, 0) = 85
        ContextualRules(102, 410, 1) = 192

        ContextualRules(102, 411, 0) = 82
        ContextualRules(102, 411, 1) = 192

        ContextualRules(102, 412, 0) = 200
        ContextualRules(102, 412, 1) = 82

        ContextualRules(102, 413, 0) = 72
        ContextualRules(102, 413, 1) = 89

        ContextualRules(102, 414, 0) = 79
        ContextualRules(102, 414, 1) = 78

        ContextualRules(102, 417, 0) = 104
        ContextualRules(102, 417, 1) = 89

        ContextualRules(102, 422, 0) = 114
        ContextualRules(102, 422, 1) = 85

        ContextualRules(102, 423, 0) = 107
        ContextualRules(102, 423, 1) = 82

        ContextualRules(102, 424, 0) = 121
        ContextualRules(102, 424, 1) = 205

        ContextualRules(102, 425, 0) = 89
        ContextualRules(102, 425, 1) = 205

        ContextualRules(102, 426, 0) = 101
        ContextualRules(102, 426, 1) = 121

        ContextualRules(102, 427, 0) = 100
        ContextualRules(102, 427, 1) = 121

        ContextualRules(102, 428, 0) = 83
        ContextualRules(102, 428, 1) = 117

        ContextualRules(102, 429, 0) = 121
        ContextualRules(102, 429, 1) = 78

        ContextualRules(102, 431, 0) = 112
        ContextualRules(102, 431, 1) = 82

        ContextualRules(102, 432, 0) = 192
        ContextualRules(102, 432, 1) = 117

        ContextualRules(102, 434, 0) = 110
        ContextualRules(102, 434, 1) = 162

        ContextualRules(102, 444, 0) = 114
        ContextualRules(102, 444, 1) = 117

        ContextualRules(102, 453, 0) = 89
        ContextualRules(102, 453, 1) = 710

        ' Block for first index 109. It has four keys: 438, 410, 423 and 439. The same four keys
        ' and pairs are used for 111 and 113 through 123. 112 adds 417, and 110 has a different
        ' set.
        ContextualRules(109, 438, 0) = 108
        ' Slot 1 of 438 is 192 under every first index that writes it, so (109, 438, 1) and (139,
        ' 438, 1) both read 192.
        ContextualRules(109, 438, 1) = 192

        ' Under 109 through 123, 410 pairs with (192, 117). Everywhere else in this sub it pairs
        ' with (85, 192). Do not copy the 40 or 62 value into these blocks, or the other way
        ' round.
        ContextualRules(109, 410, 0) = 192
        ContextualRules(109, 410, 1) = 117

        ' 423 keeps its usual (107, 82) pair under 109, even though 410 just above it takes a pair
        ' found only in 109-123.
        ContextualRules(109, 423, 0) = 107
        ContextualRules(109, 423, 1) = 82

        ContextualRules(109, 439, 0) = 81
        ContextualRules(109, 439, 1) = 117

        ' First index 110 has no 438 or 410. It carries 417 and 403 instead, alongside the shared
        ' 423 and 439 pairs.
        ContextualRules(110, 423, 0) = 107
        ContextualRules(110, 423, 1) = 82

        ContextualRules(110, 439, 0) = 81
        ContextualRules(110, 439, 1) = 117

        ' Within 109-123, 403 is written only under 110, and 410 is left out only under 110, so
        ' (110, 410, 0) keeps its prior value.
        ContextualRules(110, 417, 0) = 104
        ContextualRules(110, 417, 1) = 89

        ContextualRules(110, 403, 0) = 73
        ContextualRules(110, 403, 1) = 78

        ' First index 111 repeats the 109 block.
        ContextualRules(111, 438, 0) = 108
        ContextualRules(111, 438, 1) = 192

        ContextualRules(111, 410, 0) = 192
        ContextualRules(111, 410, 1) = 117

        ContextualRules(111, 423, 0) = 107
        ContextualRules(111, 423, 1) = 82

        ContextualRules(111, 439, 0) = 81
        ContextualRules(111, 439, 1) = 117

        ' First index 112 is the 109 block plus 417.
        ContextualRules(112, 438, 0) = 108
        ContextualRules(112, 438, 1) = 192

        ContextualRules(112, 410, 0) = 192
        ContextualRules(112, 410, 1) = 117

        ContextualRules(112, 423, 0) = 107
        ContextualRules(112, 423, 1) = 82

        ContextualRules(112, 439, 0) = 81
        ContextualRules(112, 439, 1) = 117

        ' Within 109-123, only rows 110 and 112 write 417, and it keeps its (104, 89) pair here.
        ContextualRules(112, 417, 0) = 104
        ContextualRules(112, 417, 1) = 89

        ' First index 113 repeats the 109 block, as do 114 through 123.
        ContextualRules(113, 438, 0) = 108
        ' Under 113, (113, 410, 0) reads 192, whereas (65, 410, 0) reads 85.
        ContextualRules(113, 438, 1) = 192

        ContextualRules(113, 410, 0) = 192
        ContextualRules(113, 410, 1) = 117

        ContextualRules(113, 423, 0) = 107
        ContextualRules(113, 423, 1) = 82

        ContextualRules(113, 439, 0) = 81
        ContextualRules(113, 439, 1) = 117

        ' First index 114 repeats the 109 block.
        ContextualRules(114, 438, 0) = 108
        ' Row 114 writes only 410, 423, 438 and 439, so 8 cells in total are set for it.
        ContextualRules(114, 438, 1) = 192

        ContextualRules(114, 410, 0) = 192
        ContextualRules(114, 410, 1) = 117

        ContextualRules(114, 423, 0) = 107
        ContextualRules(114, 423, 1) = 82

        ContextualRules(114, 439, 0) = 81
        ContextualRules(114, 439, 1) = 117

        ' First index 115 repeats the 109 block.
        ContextualRules(115, 438, 0) = 108
        ' After the call, (115, 439, 0) reads 81 and (115, 439, 1) reads 117.
        ContextualRules(115, 438, 1) = 192

        ContextualRules(115, 410, 0) = 192
        ContextualRules(115, 410, 1) = 117

        ContextualRules(115, 423, 0) = 107
        ContextualRules(115, 423, 1) = 82

        ContextualRules(115, 439, 0) = 81
        ContextualRules(115, 439, 1) = 117

        ' First index 116 repeats the 109 block.
        ContextualRules(116, 438, 0) = 108
        ContextualRules(116, 438, 1) = 192

        ContextualRules(116, 410, 0) = 192
        ContextualRules(116, 410, 1) = 117

        ContextualRules(116, 423, 0) = 107
        ContextualRules(116, 423, 1) = 82

        ContextualRules(116, 439, 0) = 81
        ContextualRules(116, 439, 1) = 117

        ' First index 117 repeats the 109 block.
        ContextualRules(117, 438, 0) = 108
        ' For example, (117, 438, 0) reads 108 and (117, 423, 0) reads 107.
        ContextualRules(117, 438, 1) = 192

        ContextualRules(117, 410, 0) = 192
        ContextualRules(117, 410, 1) = 117

        ContextualRules(117, 423, 0) = 107
        ContextualRules(117, 423, 1) = 82

        ContextualRules(117, 439, 0) = 81
        ContextualRules(117, 439, 1) = 117

        ' First index 118 repeats the 109 block.
        ContextualRules(118, 438, 0) = 108
        ' Row 118 gets no entry for 405 or 440, both of which the 125 block writes.
        ContextualRules(118, 438, 1) = 192

        ContextualRules(118, 410, 0) = 192
        ContextualRules(118, 410, 1) = 117

        ContextualRules(118, 423, 0) = 107
        ContextualRules(118, 423, 1) = 82

        ContextualRules(118, 439, 0) = 81
        ContextualRules(118, 439, 1) = 117

        ' First index 119 repeats the 109 block.
        ContextualRules(119, 438, 0) = 108
        ' After the call, (119, 423, 1) reads 82 and (119, 439, 1) reads 117.
        ContextualRules(119, 438, 1) = 192

        ContextualRules(119, 410, 0) = 192
        ContextualRules(119, 410, 1) = 117

        ContextualRules(119, 423, 0) = 107
        ContextualRules(119, 423, 1) = 82

        ContextualRules(119, 439, 0) = 81
        ContextualRules(119, 439, 1) = 117

        ' First index 120 repeats the 109 block.
        ContextualRules(120, 438, 0) = 108
        ' Row 120's four keys take eight cells, and no other second index under 120 is written.
        ContextualRules(120, 438, 1) = 192

        ContextualRules(120, 410, 0) = 192
        ContextualRules(120, 410, 1) = 117

        ContextualRules(120, 423, 0) = 107
        ContextualRules(120, 423, 1) = 82

        ContextualRules(120, 439, 0) = 81
        ContextualRules(120, 439, 1) = 117

        ' First index 121 repeats the 109 block.
        ContextualRules(121, 438, 0) = 108
        ' For example, (121, 410, 0) reads 192, the same code that 438 stores in slot 1 under this
        ' row.
        ContextualRules(121, 438, 1) = 192

        ContextualRules(121, 410, 0) = 192
        ContextualRules(121, 410, 1) = 117

        ContextualRules(121, 423, 0) = 107
        ContextualRules(121, 423, 1) = 82

        ContextualRules(121, 439, 0) = 81
        ContextualRules(121, 439, 1) = 117

        ' First index 122 repeats the 109 block.
        ContextualRules(122, 438, 0) = 108
        ' Row 122 writes no 453. The 62 and 133 families carry that key, and the 109 family does
        ' not.
        ContextualRules(122, 438, 1) = 192

        ContextualRules(122, 410, 0) = 192
        ContextualRules(122, 410, 1) = 117

        ContextualRules(122, 423, 0) = 107
        ContextualRules(122, 423, 1) = 82

        ContextualRules(122, 439, 0) = 81
        ContextualRules(122, 439, 1) = 117

        ' First index 123 is the last copy of the 109 block. 124 gets no pairs here.
        ContextualRules(123, 438, 0) = 108
        ' Across 109-123 the sub sets 13 x 4 + 4 + 5 = 61 keys, or 122 cells.
        ContextualRules(123, 438, 1) = 192

        ContextualRules(123, 410, 0) = 192
        ContextualRules(123, 410, 1) = 117

        ContextualRules(123, 423, 0) = 107
        ContextualRules(123, 423, 1) = 82

        ContextualRules(123, 439, 0) = 81
        ContextualRules(123, 439, 1) = 117

        ' Block for first index 125. It has the 35 block's keys except 403, and 441 ends in 85 as
        ' it does under 35.
        ContextualRules(125, 438, 0) = 108
        ' 125 writes eight keys. With 403 absent, (125, 403, 0) keeps its prior value, while (35,
        ' 403, 0) reads 73.
        ContextualRules(125, 438, 1) = 192

        ContextualRules(125, 405, 0) = 97
        ContextualRules(125, 405, 1) = 117

        ContextualRules(125, 440, 0) = 108
        ContextualRules(125, 440, 1) = 117

        ContextualRules(125, 441, 0) = 108
        ContextualRules(125, 441, 1) = 85

        ContextualRules(125, 423, 0) = 107
        ContextualRules(125, 423, 1) = 82

        ContextualRules(125, 439, 0) = 81
        ContextualRules(125, 439, 1) = 117

        ContextualRules(125, 443, 0) = 99
        ContextualRules(125, 443, 1) = 117

        ' The 125 block closes with 417. In the code it is followed directly by 126, whose block
        ' begins with 453.
        ContextualRules(125, 417, 0) = 104
        ContextualRules(125, 417, 1) = 89

        ' Block for first index 126. At thirty-seven keys it is the widest here, covering 403-437
        ' plus 453 and 454. 140 and 141 repeat it exactly. 138 is close to it but differs at 453
        ' and 454.
        ContextualRules(126, 453, 0) = 89
        ' 453 and 454 come first under 126, ahead of the ascending run that begins at 403. 140 and
        ' 141 use the same order.
        ContextualRules(126, 453, 1) = 710

        ' 454 appears only under 126, 140 and 141, always as (82, 117).
        ContextualRules(126, 454, 0) = 82
        ContextualRules(126, 454, 1) = 117

        ' From here the keys run from 403 through 437 in ascending order, as they also do in the
        ' 138, 140 and 141 blocks, so those blocks can be compared line by line.
        ContextualRules(126, 403, 0) = 73
        ContextualRules(126, 403, 1) = 78

        ContextualRules(126, 404, 0) = 115
        ContextualRules(126, 404, 1) = 82

        ContextualRules(126, 405, 0) = 97
        ContextualRules(126, 405, 1) = 117

        ContextualRules(126, 406, 0) = 69
        ContextualRules(126, 406, 1) = 89

        ContextualRules(126, 407, 0) = 107
        ContextualRules(126, 407, 1) = 121

        ContextualRules(126, 408, 0) = 72
        ContextualRules(126, 408, 1) = 111

        ' 409 is written under 126 as (192, 85), while the 62 family leaves it out.
        ContextualRules(126, 409, 0) = 192
        ContextualRules(126, 409, 1) = 85

        ContextualRules(126, 410, 0) = 85
        ContextualRules(126, 410, 1) = 192

        ContextualRules(126, 411, 0) = 82
        ContextualRules(126, 411, 1) = 192

        ContextualRules(126, 412, 0) = 200
        ContextualRules(126, 412, 1) = 82

        ContextualRules(126, 413, 0) = 72
        ContextualRules(126, 413, 1) = 89

        ContextualRules(126, 414, 0) = 79
        ContextualRules(126, 414, 1) = 78

        ContextualRules(126, 415, 0) = 113
        ContextualRules(126, 415, 1) = 82

        ContextualRules(126, 416, 0) = 100
        ContextualRules(126, 416, 1) = 82

        ContextualRules(126, 417, 0) = 104
        ContextualRules(126, 417, 1) = 89

        ContextualRules(126, 418, 0) = 113
        ContextualRules(126, 418, 1) = 121

        ContextualRules(126, 419, 0) = 111
        ContextualRules(126, 419, 1) = 78

        ContextualRules(126, 420, 0) = 110
        ContextualRules(126, 420, 1) = 121

        ContextualRules(126, 421, 0) = 121
        ContextualRules(126, 421, 1) = 72

        ' 422 under 126 is (114, 85). Because 444 is not written under 126, 114 appears in slot 0
        ' only for 422 in this row.
        ContextualRules(126, 422, 0) = 114
        ContextualRules(126, 422, 1) = 85

        ContextualRules(126, 423, 0) = 107
        ContextualRules(126, 423, 1) = 82

        ContextualRules(126, 424, 0) = 121
        ContextualRules(126, 424, 1) = 205

        ContextualRules(126, 425, 0) = 89
        ContextualRules(126, 425, 1) = 205

        ContextualRules(126, 426, 0) = 101
        ContextualRules(126, 426, 1) = 121

        ContextualRules(126, 427, 0) = 100
        ContextualRules(126, 427, 1) = 121

        ContextualRules(126, 428, 0) = 83
        ContextualRules(126, 428, 1) = 117

        ContextualRules(126, 429, 0) = 121
        ContextualRules(126, 429, 1) = 78

        ContextualRules(126, 430, 0) = 101
        ContextualRules(126, 430, 1) = 89

        ' 431 and 432 sit next to each other but share no code: their pairs are (112, 82) and
        ' (192, 117).
        ContextualRules(126, 431, 0) = 112
        ContextualRules(126, 431, 1) = 82

        ContextualRules(126, 432, 0) = 192
        ContextualRules(126, 432, 1) = 117

        ' 433 shares the (192, 117) pair with 432 wherever both appear.
        ContextualRules(126, 433, 0) = 192
        ContextualRules(126, 433, 1) = 117

        ' 434 under 126 is (110, 162), the same as in the 62 and 159 families.
        ContextualRules(126, 434, 0) = 110
        ContextualRules(126, 434, 1) = 162

        ' 435, 436 and 437 appear only under 126, 138, 140 and 141.
        ContextualRules(126, 435, 0) = 110
        ' 435 is (110, 89) and shares its first code with 420 and 434. 436 and 437 below both
        ' start with 108 and end in 121 and 89.
        ContextualRules(126, 435, 1) = 89

        ContextualRules(126, 436, 0) = 108
        ContextualRules(126, 436, 1) = 121

        ' 437 ends the ascending run. In all, 126 writes 37 keys, or 74 cells.
        ContextualRules(126, 437, 0) = 108
        ContextualRules(126, 437, 1) = 89

        ' Block for first index 127. Second indices 447 through 452 appear only under 127, 128 and
        ' 161. 128 and 161 use the same pairs for them.
        ContextualRules(127, 447, 0) = 69
        ' 447 is (69, 119). 119 is the second code of no other key, and 69 also starts 406, 451
        ' and 452.
        ContextualRules(127, 447, 1) = 119

        ContextualRules(127, 448, 0) = 105
        ' 448 is (105, 101). 105 starts no other pair, and 101 appears as a second code only here.
        ContextualRules(127, 448, 1) = 101

        ' 449 pairs with (101, 73). Its second code matches the first code of 403's pair, so the
        ' two are easy to confuse when reading the table.
        ContextualRules(127, 449, 0) = 101
        ContextualRules(127, 449, 1) = 73

        ' 450 is (97, 85), and the same pair is written for 450 under 128, 129-132 and 161.
        ContextualRules(127, 450, 0) = 97
        ContextualRules(127, 450, 1) = 85

        ' 426 under 127 is (101, 121), as in the 40, 62 and 126 families.
        ContextualRules(127, 426, 0) = 101
        ContextualRules(127, 426, 1) = 121

        ContextualRules(127, 405, 0) = 97
        ContextualRules(127, 405, 1) = 117

        ' 451 is (69, 89), the same pair 406 holds. Together with 452, it appears only under 127,
        ' 128 and 161.
        ContextualRules(127, 451, 0) = 69
        ContextualRules(127, 451, 1) = 89

        ' 451 and 452 share 69 as the first code and differ only in the second, 89 versus 79.
        ContextualRules(127, 452, 0) = 69
        ContextualRules(127, 452, 1) = 79

        ' This writes (127, 405) a second time, with the same values as the earlier write in this
        ' block. A later assignment replaces an earlier one, so if these two ever disagree, this
        ' one takes effect.
        ContextualRules(127, 405, 0) = 97
        ContextualRules(127, 405, 1) = 117

        ' Block for first index 128. It has the 127 set of keys plus 444, written in a different
        ' order. The result is the same because each key writes distinct cells.
        ContextualRules(128, 444, 0) = 114
        ' 444 is the only key under 128 that 127 does not write. After the call (128, 444, 0)
        ' reads 114, while (127, 444, 0) is left untouched.
        ContextualRules(128, 444, 1) = 117

        ContextualRules(128, 405, 0) = 97
        ContextualRules(128, 405, 1) = 117

        ContextualRules(128, 451, 0) = 69
        ContextualRules(128, 451, 1) = 89

        ContextualRules(128, 452, 0) = 69
        ContextualRules(128, 452, 1) = 79

        ContextualRules(128, 450, 0) = 97
        ContextualRules(128, 450, 1) = 85

        ContextualRules(128, 426, 0) = 101
        ContextualRules(128, 426, 1) = 121

        ContextualRules(128, 447, 0) = 69
        ContextualRules(128, 447, 1) = 119

        ContextualRules(128, 448, 0) = 105
        ContextualRules(128, 448, 1) = 101

        ' 128 sets nine distinct keys in nine pair writes. 127 also makes nine pair writes but
        ' covers only eight distinct keys, because 405 is written twice.
        ContextualRules(128, 449, 0) = 101
        ContextualRules(128, 449, 1) = 73

        ' First indices 129 through 132 each get just two keys: 450 as (97, 85) and 405 as (97,
        ' 117). Both pairs start with 97.
        ContextualRules(129, 450, 0) = 97
        ' Each of 129-132 sets four cells, 16 in all. None of them writes 447-449, 451 or 452,
        ' which 127 and 128 carry.
        ContextualRules(129, 450, 1) = 85

        ContextualRules(129, 405, 0) = 97
        ContextualRules(129, 405, 1) = 117

        ContextualRules(130, 450, 0) = 97
        ContextualRules(130, 450, 1) = 85

        ContextualRules(130, 405, 0) = 97
        ContextualRules(130, 405, 1) = 117

        ContextualRules(131, 450, 0) = 97
        ContextualRules(131, 450, 1) = 85

        ContextualRules(131, 405, 0) = 97
        ContextualRules(131, 405, 1) = 117

        ContextualRules(132, 450, 0) = 97
        ' (132, 450, 1) reads 85 and (132, 405, 1) reads 117, so under these rows slot 1 separates
        ' the two keys.
        ContextualRules(132, 450, 1) = 85

        ContextualRules(132, 405, 0) = 97
        ContextualRules(132, 405, 1) = 117

        ' Block for first index 133, repeated exactly for 134, 135 and 136. It leaves out 408,
        ' 412, 414-416, 418, 420 and 433-437 compared with the 126 block.
        ContextualRules(133, 403, 0) = 73
        ' 133 carries 444 and 439, which 126 lacks, and it omits 454, so it is not a plain subset
        ' of the 126 block.
        ContextualRules(133, 403, 1) = 78

        ' (133, 424) is written here and again further down in this block with the same pair. If
        ' only one copy is edited, the lower one wins.
        ContextualRules(133, 424, 0) = 121
        ContextualRules(133, 424, 1) = 205

        ContextualRules(133, 444, 0) = 114
        ContextualRules(133, 444, 1) = 117

        ContextualRules(133, 453, 0) = 89
        ContextualRules(133, 453, 1) = 710

        ContextualRules(133, 404, 0) = 115
        ContextualRules(133, 404, 1) = 82

        ContextualRules(133, 405, 0) = 97
        ContextualRules(133, 405, 1) = 117

        ContextualRules(133, 406, 0) = 69
        ContextualRules(133, 406, 1) = 89

        ContextualRules(133, 407, 0) = 107
        ContextualRules(133, 407, 1) = 121

        ' 409 is present under 133 as (192, 85), though 408 just before it is not.
        ContextualRules(133, 409, 0) = 192
        ContextualRules(133, 409, 1) = 85

        ContextualRules(133, 410, 0) = 85
        ContextualRules(133, 410, 1) = 192

        ContextualRules(133, 411, 0) = 82
        ContextualRules(133, 411, 1) = 192

        ContextualRules(133, 413, 0) = 72
        ContextualRules(133, 413, 1) = 89

        ' Between 413 and 419 this block writes only 417.
        ContextualRules(133, 417, 0) = 104
        ContextualRules(133, 417, 1) = 89

        ContextualRules(133, 419, 0) = 111
        ContextualRules(133, 419, 1) = 78

        ContextualRules(133, 421, 0) = 121
        ContextualRules(133, 421, 1) = 72

        ContextualRules(133, 422, 0) = 114
        ContextualRules(133, 422, 1) = 85

        ContextualRules(133, 423, 0) = 107
        ContextualRules(133, 423, 1) = 82

        ' This second write of 424 overrides the earlier one in this block. The two copies must
        ' change together.
        ContextualRules(133, 424, 0) = 121
        ContextualRules(133, 424, 1) = 205

        ContextualRules(133, 425, 0) = 89
        ContextualRules(133, 425, 1) = 205

        ContextualRules(133, 426, 0) = 101
        ContextualRules(133, 426, 1) = 121

        ContextualRules(133, 427, 0) = 100
        ContextualRules(133, 427, 1) = 121

        ContextualRules(133, 428, 0) = 83
        ContextualRules(133, 428, 1) = 117

        ContextualRules(133, 429, 0) = 121
        ContextualRules(133, 429, 1) = 78

        ContextualRules(133, 430, 0) = 101
        ContextualRules(133, 430, 1) = 89

        ContextualRules(133, 431, 0) = 112
        ContextualRules(133, 431, 1) = 82

        ContextualRules(133, 432, 0) = 192
        ContextualRules(133, 432, 1) = 117

        ' Under 133 through 136, 439 pairs with (110, 162). In every other block that lists 439,
        ' it pairs with (81, 117).
        ContextualRules(133, 439, 0) = 110
        ContextualRules(133, 439, 1) = 162

        ' First index 134 repeats the 133 block, including the doubled 424 write.
        ContextualRules(134, 403, 0) = 73
        ' (134, 424) is written twice with the same values, so the final contents are (121, 205),
        ' just as with a single write.
        ContextualRules(134, 403, 1) = 78

        ContextualRules(134, 424, 0) = 121
        ContextualRules(134, 424, 1) = 205

        ContextualRules(134, 444, 0) = 114
        ContextualRules(134, 444, 1) = 117

        ContextualRules(134, 453, 0) = 89
        ContextualRules(134, 453, 1) = 710

        ContextualRules(134, 404, 0) = 115
        ContextualRules(134, 404, 1) = 82

        ContextualRules(134, 405, 0) = 97
        ContextualRules(134, 405, 1) = 117

        ContextualRules(134, 406, 0) = 69
        ContextualRules(134, 406, 1) = 89

        ContextualRules(134, 407, 0) = 107
        ContextualRules(134, 407, 1) = 121

        ContextualRules(134, 409, 0) = 192
        ContextualRules(134, 409, 1) = 85

        ContextualRules(134, 410, 0) = 85
        ContextualRules(134, 410, 1) = 192

        ContextualRules(134, 411, 0) = 82
        ContextualRules(134, 411, 1) = 192

        ContextualRules(134, 413, 0) = 72
        ContextualRules(134, 413, 1) = 89

        ContextualRules(134, 417, 0) = 104
        ContextualRules(134, 417, 1) = 89

        ContextualRules(134, 419, 0) = 111
        ContextualRules(134, 419, 1) = 78

        ContextualRules(134, 421, 0) = 121
        ContextualRules(134, 421, 1) = 72

        ContextualRules(134, 422, 0) = 114
        ContextualRules(134, 422, 1) = 85

        ContextualRules(134, 423, 0) = 107
        ContextualRules(134, 423, 1) = 82

        ContextualRules(134, 424, 0) = 121
        ContextualRules(134, 424, 1) = 205

        ContextualRules(134, 425, 0) = 89
        ContextualRules(134, 425, 1) = 205

        ContextualRules(134, 426, 0) = 101
        ContextualRules(134, 426, 1) = 121

        ContextualRules(134, 427, 0) = 100
        ContextualRules(134, 427, 1) = 121

        ContextualRules(134, 428, 0) = 83
        ContextualRules(134, 428, 1) = 117

        ContextualRules(134, 429, 0) = 121
        ContextualRules(134, 429, 1) = 78

        ContextualRules(134, 430, 0) = 101
        ContextualRules(134, 430, 1) = 89

        ContextualRules(134, 431, 0) = 112
        ContextualRules(134, 431, 1) = 82

        ContextualRules(134, 432, 0) = 192
        ContextualRules(134, 432, 1) = 117

        ContextualRules(134, 439, 0) = 110
        ContextualRules(134, 439, 1) = 162

        ' First index 135 repeats the 133 block, including the doubled 424 write.
        ContextualRules(135, 403, 0) = 73
        ' After the call, (135, 439, 0) reads 110 and (135, 439, 1) reads 162.
        ContextualRules(135, 403, 1) = 78

        ContextualRules(135, 424, 0) = 121
        ContextualRules(135, 424, 1) = 205

        ContextualRules(135, 444, 0) = 114
        ContextualRules(135, 444, 1) = 117

        ContextualRules(135, 453, 0) = 89
        ContextualRules(135, 453, 1) = 710

        ContextualRules(135, 404, 0) = 115
        ContextualRules(135, 404, 1) = 82

        ContextualRules(135, 405, 0) = 97
        ContextualRules(135, 405, 1) = 117

        ContextualRules(135, 406, 0) = 69
        ContextualRules(135, 406, 1) = 89

        ContextualRules(135, 407, 0) = 107
        ContextualRules(135, 407, 1) = 121

        ContextualRules(135, 409, 0) = 192
        ContextualRules(135, 409, 1) = 85

        ContextualRules(135, 410, 0) = 85
        ContextualRules(135, 410, 1) = 192

        ContextualRules(135, 411, 0) = 82
        ContextualRules(135, 411, 1) = 192

        ContextualRules(135, 413, 0) = 72
        ContextualRules(135, 413, 1) = 89

        ContextualRules(135, 417, 0) = 104
        ContextualRules(135, 417, 1) = 89

        ContextualRules(135, 419, 0) = 111
        ContextualRules(135, 419, 1) = 78

        ContextualRules(135, 421, 0) = 121
        ContextualRules(135, 421, 1) = 72

        ContextualRules(135, 422, 0) = 114
        ContextualRules(135, 422, 1) = 85

        ContextualRules(135, 423, 0) = 107
        ContextualRules(135, 423, 1) = 82

        ContextualRules(135, 424, 0) = 121
        ContextualRules(135, 424, 1) = 205

        ContextualRules(135, 425, 0) = 89
        ContextualRules(135, 425, 1) = 205

        ContextualRules(135, 426, 0) = 101
        ContextualRules(135, 426, 1) = 121

        ContextualRules(135, 427, 0) = 100
        ContextualRules(135, 427, 1) = 121

        ContextualRules(135, 428, 0) = 83
        ContextualRules(135, 428, 1) = 117

        ContextualRules(135, 429, 0) = 121
        ContextualRules(135, 429, 1) = 78

        ContextualRules(135, 430, 0) = 101
        ContextualRules(135, 430, 1) = 89

        ContextualRules(135, 431, 0) = 112
        ContextualRules(135, 431, 1) = 82

        ContextualRules(135, 432, 0) = 192
        ContextualRules(135, 432, 1) = 117

        ContextualRules(135, 439, 0) = 110
        ContextualRules(135, 439, 1) = 162

        ' First index 136 repeats the 133 block, including the doubled 424 write. 137 gets no
        ' pairs here.
        ContextualRules(136, 403, 0) = 73
        ' The 133 family writes 26 distinct keys per row, 104 keys or 208 cells across 133-136.
        ContextualRules(136, 403, 1) = 78

        ContextualRules(136, 424, 0) = 121
        ContextualRules(136, 424, 1) = 205

        ContextualRules(136, 444, 0) = 114
        ContextualRules(136, 444, 1) = 117

        ContextualRules(136, 453, 0) = 89
        ContextualRules(136, 453, 1) = 710

        ContextualRules(136, 404, 0) = 115
        ContextualRules(136, 404, 1) = 82

        ContextualRules(136, 405, 0) = 97
        ContextualRules(136, 405, 1) = 117

        ContextualRules(136, 406, 0) = 69
        ContextualRules(136, 406, 1) = 89

        ContextualRules(136, 407, 0) = 107
        ContextualRules(136, 407, 1) = 121

        ContextualRules(136, 409, 0) = 192
        ContextualRules(136, 409, 1) = 85

        ContextualRules(136, 410, 0) = 85
        ContextualRules(136, 410, 1) = 192

        ContextualRules(136, 411, 0) = 82
        ContextualRules(136, 411, 1) = 192

        ContextualRules(136, 413, 0) = 72
        ContextualRules(136, 413, 1) = 89

        ContextualRules(136, 417, 0) = 104
        ContextualRules(136, 417, 1) = 89

        ContextualRules(136, 419, 0) = 111
        ContextualRules(136, 419, 1) = 78

        ContextualRules(136, 421, 0) = 121
        ContextualRules(136, 421, 1) = 72

        ContextualRules(136, 422, 0) = 114
        ContextualRules(136, 422, 1) = 85

        ContextualRules(136, 423, 0) = 107
        ContextualRules(136, 423, 1) = 82

        ContextualRules(136, 424, 0) = 121
        ContextualRules(136, 424, 1) = 205

        ContextualRules(136, 425, 0) = 89
        ContextualRules(136, 425, 1) = 205

        ContextualRules(136, 426, 0) = 101
        ContextualRules(136, 426, 1) = 121

        ContextualRules(136, 427, 0) = 100
        ContextualRules(136, 427, 1) = 121

        ContextualRules(136, 428, 0) = 83
        ContextualRules(136, 428, 1) = 117

        ContextualRules(136, 429, 0) = 121
        ContextualRules(136, 429, 1) = 78

        ContextualRules(136, 430, 0) = 101
        ContextualRules(136, 430, 1) = 89

        ContextualRules(136, 431, 0) = 112
        ContextualRules(136, 431, 1) = 82

        ContextualRules(136, 432, 0) = 192
        ContextualRules(136, 432, 1) = 117

        ContextualRules(136, 439, 0) = 110
        ContextualRules(136, 439, 1) = 162

        ' Block for first index 138. It has the 126 keys except 454, and 453 comes last.
        ContextualRules(138, 403, 0) = 73
        ' 138 writes 36 keys: the 35 from 403 to 437, plus 453.
        ContextualRules(138, 403, 1) = 78

        ContextualRules(138, 404, 0) = 115
        ContextualRules(138, 404, 1) = 82

        ContextualRules(138, 405, 0) = 97
        ContextualRules(138, 405, 1) = 117

        ContextualRules(138, 406, 0) = 69
        ContextualRules(138, 406, 1) = 89

        ContextualRules(138, 407, 0) = 107
        ContextualRules(138, 407, 1) = 121

        ContextualRules(138, 408, 0) = 72
        ContextualRules(138, 408, 1) = 111

        ContextualRules(138, 409, 0) = 192
        ContextualRules(138, 409, 1) = 85

        ContextualRules(138, 410, 0) = 85
        ContextualRules(138, 410, 1) = 192

        ContextualRules(138, 411, 0) = 82
        ContextualRules(138, 411, 1) = 192

        ContextualRules(138, 412, 0) = 200
        ContextualRules(138, 412, 1) = 82

        ContextualRules(138, 413, 0) = 72
        ContextualRules(138, 413, 1) = 89

        ContextualRules(138, 414, 0) = 79
        ContextualRules(138, 414, 1) = 78

        ContextualRules(138, 415, 0) = 113
        ContextualRules(138, 415, 1) = 82

        ContextualRules(138, 416, 0) = 100
        ContextualRules(138, 416, 1) = 82

        ContextualRules(138, 417, 0) = 104
        ContextualRules(138, 417, 1) = 89

        ContextualRules(138, 418, 0) = 113
        ContextualRules(138, 418, 1) = 121

        ContextualRules(138, 419, 0) = 111
        ContextualRules(138, 419, 1) = 78

        ContextualRules(138, 420, 0) = 110
        ContextualRules(138, 420, 1) = 121

        ContextualRules(138, 421, 0) = 121
        ContextualRules(138, 421, 1) = 72

        ContextualRules(138, 422, 0) = 114
        ContextualRules(138, 422, 1) = 85

        ContextualRules(138, 423, 0) = 107
        ContextualRules(138, 423, 1) = 82

        ContextualRules(138, 424, 0) = 121
        ContextualRules(138, 424, 1) = 205

        ContextualRules(138, 425, 0) = 89
        ContextualRules(138, 425, 1) = 205

        ContextualRules(138, 426, 0) = 101
        ContextualRules(138, 426, 1) = 121

        ContextualRules(138, 427, 0) = 100
        ContextualRules(138, 427, 1) = 121

        ContextualRules(138, 428, 0) = 83
        ContextualRules(138, 428, 1) = 117

        ContextualRules(138, 429, 0) = 121
        ContextualRules(138, 429, 1) = 78

        ContextualRules(138, 430, 0) = 101
        ContextualRules(138, 430, 1) = 89

        ContextualRules(138, 431, 0) = 112
        ContextualRules(138, 431, 1) = 82

        ContextualRules(138, 432, 0) = 192
        ContextualRules(138, 432, 1) = 117

        ContextualRules(138, 433, 0) = 192
        ContextualRules(138, 433, 1) = 117

        ContextualRules(138, 434, 0) = 110
        ContextualRules(138, 434, 1) = 162

        ContextualRules(138, 435, 0) = 110
        ContextualRules(138, 435, 1) = 89

        ContextualRules(138, 436, 0) = 108
        ContextualRules(138, 436, 1) = 121

        ContextualRules(138, 437, 0) = 108
        ContextualRules(138, 437, 1) = 89

        ' Under 138, 453 pairs with (82, 117). Everywhere else in this sub it pairs with (89,
        ' 710). (82, 117) is the pair that 454 takes under 126, 140 and 141.
        ContextualRules(138, 453, 0) = 82
        ' After the call, (138, 453, 0) reads 82, whereas (126, 453, 0) reads 89.
        ContextualRules(138, 453, 1) = 117

        ' Block for first index 139. It has nine keys and is repeated exactly for 146, 150 and
        ' 156.
        ContextualRules(139, 403, 0) = 73
        ' The 139 block lists its keys in ascending order, from 403 up to 443, and within 438-443
        ' it skips only 442.
        ContextualRules(139, 403, 1) = 78

        ContextualRules(139, 405, 0) = 97
        ContextualRules(139, 405, 1) = 117

        ContextualRules(139, 417, 0) = 104
        ContextualRules(139, 417, 1) = 89

        ContextualRules(139, 423, 0) = 107
        ContextualRules(139, 423, 1) = 82

        ContextualRules(139, 438, 0) = 108
        ContextualRules(139, 438, 1) = 192

        ContextualRules(139, 439, 0) = 81
        ContextualRules(139, 439, 1) = 117

        ContextualRules(139, 440, 0) = 108
        ContextualRules(139, 440, 1) = 117

        ' 441 ends in 85 here, so (139, 441, 1) reads 85, while (2, 441, 1) reads 185.
        ContextualRules(139, 441, 0) = 108
        ContextualRules(139, 441, 1) = 85

        ContextualRules(139, 443, 0) = 99
        ContextualRules(139, 443, 1) = 117

        ' First index 140 repeats the 126 block pair for pair, including 454.
        ContextualRules(140, 453, 0) = 89
        ' After the call, (140, 454, 0) reads 82 and (140, 453, 0) reads 89, as under 126.
        ContextualRules(140, 453, 1) = 710

        ContextualRules(140, 454, 0) = 82
        ContextualRules(140, 454, 1) = 117

        ContextualRules(140, 403, 0) = 73
        ContextualRules(140, 403, 1) = 78

        ContextualRules(140, 404, 0) = 115
        ContextualRules(140, 404, 1) = 82

        ContextualRules(140, 405, 0) = 97
        ContextualRules(140, 405, 1) = 117

        ContextualRules(140, 406, 0) = 69
        ContextualRules(140, 406, 1) = 89

        ContextualRules(140, 407, 0) = 107
        ContextualRules(140, 407, 1) = 121

        ContextualRules(140, 408, 0) = 72
        ContextualRules(140, 408, 1) = 111

        ContextualRules(140, 409, 0) = 192
        ContextualRules(140, 409, 1) = 85

        ContextualRules(140, 410, 0) = 85
        ContextualRules(140, 410, 1) = 192

        ContextualRules(140, 411, 0) = 82
        ContextualRules(140, 411, 1) = 192

        ContextualRules(140, 412, 0) = 200
        ContextualRules(140, 412, 1) = 82

        ContextualRules(140, 413, 0) = 72
        ContextualRules(140, 413, 1) = 89

        ContextualRules(140, 414, 0) = 79
        ContextualRules(140, 414, 1) = 78

        ContextualRules(140, 415, 0) = 113
        ContextualRules(140, 415, 1) = 82

        ContextualRules(140, 416, 0) = 100
        ContextualRules(140, 416, 1) = 82

        ContextualRules(140, 417, 0) = 104
        ContextualRules(140, 417, 1) = 89

        ContextualRules(140, 418, 0) = 113
        ContextualRules(140, 418, 1) = 121

        ContextualRules(140, 419, 0) = 111
        ContextualRules(140, 419, 1) = 78

        ContextualRules(140, 420, 0) = 110
        ContextualRules(140, 420, 1) = 121

        ContextualRules(140, 421, 0) = 121
        ContextualRules(140, 421, 1) = 72

        ContextualRules(140, 422, 0) = 114
        ContextualRules(140, 422, 1) = 85

        ContextualRules(140, 423, 0) = 107
        ContextualRules(140, 423, 1) = 82

        ContextualRules(140, 424, 0) = 121
        ContextualRules(140, 424, 1) = 205

        ContextualRules(140, 425, 0) = 89
        ContextualRules(140, 425, 1) = 205

        ContextualRules(140, 426, 0) = 101
        ContextualRules(140, 426, 1) = 121

        ContextualRules(140, 427, 0) = 100
        ContextualRules(140, 427, 1) = 121

        ContextualRules(140, 428, 0) = 83
        ContextualRules(140, 428, 1) = 117

        ContextualRules(140, 429, 0) = 121
        ContextualRules(140, 429, 1) = 78

        ContextualRules(140, 430, 0) = 101
        ContextualRules(140, 430, 1) = 89

        ContextualRules(140, 431, 0) = 112
        ContextualRules(140, 431, 1) = 82

        ContextualRules(140, 432, 0) = 192
        ContextualRules(140, 432, 1) = 117

        ContextualRules(140, 433, 0) = 192
        ContextualRules(140, 433, 1) = 117

        ContextualRules(140, 434, 0) = 110
        ContextualRules(140, 434, 1) = 162

        ContextualRules(140, 435, 0) = 110
        ContextualRules(140, 435, 1) = 89

        ContextualRules(140, 436, 0) = 108
        ContextualRules(140, 436, 1) = 121

        ContextualRules(140, 437, 0) = 108
        ContextualRules(140, 437, 1) = 89

        ' First index 141 repeats the 126 block pair for pair, including 454.
        ContextualRules(141, 453, 0) = 89
        ' Together, 126, 140 and 141 set 111 keys, or 222 cells, all with the same pairs.
        ContextualRules(141, 453, 1) = 710

        ContextualRules(141, 454, 0) = 82
        ContextualRules(141, 454, 1) = 117

        ContextualRules(141, 403, 0) = 73
        ContextualRules(141, 403, 1) = 78

        ContextualRules(141, 404, 0) = 115
        ContextualRules(141, 404, 1) = 82

        ContextualRules(141, 405, 0) = 97
        ContextualRules(141, 405, 1) = 117

        ContextualRules(141, 406, 0) = 69
        ContextualRules(141, 406, 1) = 89

        ContextualRules(141, 407, 0) = 107
        ContextualRules(141, 407, 1) = 121

        ContextualRules(141, 408, 0) = 72
        ContextualRules(141, 408, 1) = 111

        ContextualRules(141, 409, 0) = 192
        ContextualRules(141, 409, 1) = 85

        ContextualRules(141, 410, 0) = 85
        ContextualRules(141, 410, 1) = 192

        ContextualRules(141, 411, 0) = 82
        ContextualRules(141, 411, 1) = 192

        ContextualRules(141, 412, 0) = 200
        ContextualRules(141, 412, 1) = 82

        ContextualRules(141, 413, 0) = 72
        ContextualRules(141, 413, 1) = 89

        ContextualRules(141, 414, 0) = 79
        ContextualRules(141, 414, 1) = 78

        ContextualRules(141, 415, 0) = 113
        ContextualRules(141, 415, 1) = 82

        ContextualRules(141, 416, 0) = 100
        ContextualRules(141, 416, 1) = 82

        ContextualRules(141, 417, 0) = 104
        ContextualRules(141, 417, 1) = 89

        ContextualRules(141, 418, 0) = 113
        ContextualRules(141, 418, 1) = 121

        ContextualRules(141, 419, 0) = 111
        ContextualRules(141, 419, 1) = 78

        ContextualRules(141, 420, 0) = 110
        ContextualRules(141, 420, 1) = 121

        ContextualRules(141, 421, 0) = 121
        ContextualRules(141, 421, 1) = 72

        ContextualRules(141, 422, 0) = 114
        ContextualRules(141, 422, 1) = 85

        ContextualRules(141, 423, 0) = 107
        ContextualRules(141, 423, 1) = 82

        ContextualRules(141, 424, 0) = 121
        ContextualRules(141, 424, 1) = 205

        ContextualRules(141, 425, 0) = 89
        ContextualRules(141, 425, 1) = 205

        ContextualRules(141, 426, 0) = 101
        ContextualRules(141, 426, 1) = 121

        ContextualRules(141, 427, 0) = 100
        ContextualRules(141, 427, 1) = 121

        ContextualRules(141, 428, 0) = 83
        ContextualRules(141, 428, 1) = 117

        ContextualRules(141, 429, 0) = 121
        ContextualRules(141, 429, 1) = 78

        ContextualRules(141, 430, 0) = 101
        ContextualRules(141, 430, 1) = 89

        ContextualRules(141, 431, 0) = 112
        ContextualRules(141, 431, 1) = 82

        ContextualRules(141, 432, 0) = 192
        ContextualRules(141, 432, 1) = 117

        ContextualRules(141, 433, 0) = 192
        ContextualRules(141, 433, 1) = 117

        ContextualRules(141, 434, 0) = 110
        ContextualRules(141, 434, 1) = 162

        ContextualRules(141, 435, 0) = 110
        ContextualRules(141, 435, 1) = 89

        ContextualRules(141, 436, 0) = 108
        ContextualRules(141, 436, 1) = 121

        ContextualRules(141, 437, 0) = 108
        ContextualRules(141, 437, 1) = 89

        ' First index 142 gets three keys, 423, 438 and 439, using their usual pairs.
        ContextualRules(142, 423, 0) = 107
        ' 142 writes three of the four keys of the 109 block and omits 410, so (142, 410, 0) is
        ' left as it was.
        ContextualRules(142, 423, 1) = 82

        ContextualRules(142, 438, 0) = 108
        ContextualRules(142, 438, 1) = 192

        ContextualRules(142, 439, 0) = 81
        ContextualRules(142, 439, 1) = 117

        ' First indices 143 and 144 get only 403, and 145 gets only 417.
        ContextualRules(143, 403, 0) = 73
        ' (143, 403, 0) and (144, 403, 0) both read 73 after the call, and rows 143 and 144 hold
        ' no other entry from this sub.
        ContextualRules(143, 403, 1) = 78

        ContextualRules(144, 403, 0) = 73
        ContextualRules(144, 403, 1) = 78

        ' (145, 417, 0) reads 104 and (145, 417, 1) reads 89. Unlike 143 and 144, row 145 has no
        ' 403.
        ContextualRules(145, 417, 0) = 104
        ContextualRules(145, 417, 1) = 89

        ' First index 146 repeats the 139 block. 147 through 149 get no pairs here.
        ContextualRules(146, 403, 0) = 73
        ' Row 146's nine pairs equal those of 139 and 35, listed in the same ascending order as
        ' 139.
        ContextualRules(146, 403, 1) = 78

        ContextualRules(146, 405, 0) = 97
        ContextualRules(146, 405, 1) = 117

        ContextualRules(146, 417, 0) = 104
        ContextualRules(146, 417, 1) = 89

        ContextualRules(146, 423, 0) = 107
        ContextualRules(146, 423, 1) = 82

        ContextualRules(146, 438, 0) = 108
        ContextualRules(146, 438, 1) = 192

        ContextualRules(146, 439, 0) = 81
        ContextualRules(146, 439, 1) = 117

        ContextualRules(146, 440, 0) = 108
        ContextualRules(146, 440, 1) = 117

        ContextualRules(146, 441, 0) = 108
        ContextualRules(146, 441, 1) = 85

        ContextualRules(146, 443, 0) = 99
        ContextualRules(146, 443, 1) = 117

        ' First index 150 repeats the 139 block. 151 through 155 get no pairs here.
        ContextualRules(150, 403, 0) = 73
        ' After the call, (150, 443, 0) reads 99, as under 139 and 146.
        ContextualRules(150, 403, 1) = 78

        ContextualRules(150, 405, 0) = 97
        ContextualRules(150, 405, 1) = 117

        ContextualRules(150, 417, 0) = 104
        ContextualRules(150, 417, 1) = 89

        ContextualRules(150, 423, 0) = 107
        ContextualRules(150, 423, 1) = 82

        ContextualRules(150, 438, 0) = 108
        ContextualRules(150, 438, 1) = 192

        ContextualRules(150, 439, 0) = 81
        ContextualRules(150, 439, 1) = 117

        ContextualRules(150, 440, 0) = 108
        ContextualRules(150, 440, 1) = 117

        ContextualRules(150, 441, 0) = 108
        ContextualRules(150, 441, 1) = 85

        ContextualRules(150, 443, 0) = 99
        ContextualRules(150, 443, 1) = 117

        ' First index 156 repeats the 139 block. 157 and 158 get no pairs here.
        ContextualRules(156, 403, 0) = 73
        ' With 156 done, the nine-key set first seen under 35 has been written under five rows:
        ' 35, 139, 146, 150 and 156.
        ContextualRules(156, 403, 1) = 78

        ContextualRules(156, 405, 0) = 97
        ContextualRules(156, 405, 1) = 117

        ContextualRules(156, 417, 0) = 104
        ContextualRules(156, 417, 1) = 89

        ContextualRules(156, 423, 0) = 107
        ContextualRules(156, 423, 1) = 82

        ContextualRules(156, 438, 0) = 108
        ContextualRules(156, 438, 1) = 192

        ContextualRules(156, 439, 0) = 81
        ContextualRules(156, 439, 1) = 117

        ContextualRules(156, 440, 0) = 108
        ContextualRules(156, 440, 1) = 117

        ContextualRules(156, 441, 0) = 108
        ContextualRules(156, 441, 1) = 85

        ContextualRules(156, 443, 0) = 99
        ContextualRules(156, 443, 1) = 117

        ' Block for first index 159, repeated for 162. It starts at 404, so 403 is left out, and
        ' it stops at 434 plus 444 and 453, with none of 435-437.
        ContextualRules(159, 453, 0) = 89
        ' 159 writes 33 keys: 404 through 434, plus 444 and 453.
        ContextualRules(159, 453, 1) = 710

        ContextualRules(159, 404, 0) = 115
        ContextualRules(159, 404, 1) = 82

        ContextualRules(159, 405, 0) = 97
        ContextualRules(159, 405, 1) = 117

        ContextualRules(159, 406, 0) = 69
        ContextualRules(159, 406, 1) = 89

        ContextualRules(159, 407, 0) = 107
        ContextualRules(159, 407, 1) = 121

        ContextualRules(159, 408, 0) = 72
        ContextualRules(159, 408, 1) = 111

        ContextualRules(159, 409, 0) = 192
        ContextualRules(159, 409, 1) = 85

        ContextualRules(159, 410, 0) = 85
        ContextualRules(159, 410, 1) = 192

        ContextualRules(159, 411, 0) = 82
        ContextualRules(159, 411, 1) = 192

        ContextualRules(159, 412, 0) = 200
        ContextualRules(159, 412, 1) = 82

        ContextualRules(159, 413, 0) = 72
        ContextualRules(159, 413, 1) = 89

        ContextualRules(159, 414, 0) = 79
        ContextualRules(159, 414, 1) = 78

        ContextualRules(159, 415, 0) = 113
        ContextualRules(159, 415, 1) = 82

        ContextualRules(159, 416, 0) = 100
        ContextualRules(159, 416, 1) = 82

        ContextualRules(159, 417, 0) = 104
        ContextualRules(159, 417, 1) = 89

        ContextualRules(159, 418, 0) = 113
        ContextualRules(159, 418, 1) = 121

        ContextualRules(159, 419, 0) = 111
        ContextualRules(159, 419, 1) = 78

        ContextualRules(159, 420, 0) = 110
        ContextualRules(159, 420, 1) = 121

        ContextualRules(159, 421, 0) = 121
        ContextualRules(159, 421, 1) = 72

        ContextualRules(159, 422, 0) = 114
        ContextualRules(159, 422, 1) = 85

        ContextualRules(159, 423, 0) = 107
        ContextualRules(159, 423, 1) = 82

        ContextualRules(159, 424, 0) = 121
        ContextualRules(159, 424, 1) = 205

        ContextualRules(159, 425, 0) = 89
        ContextualRules(159, 425, 1) = 205

        ContextualRules(159, 426, 0) = 101
        ContextualRules(159, 426, 1) = 121

        ContextualRules(159, 427, 0) = 100
        ContextualRules(159, 427, 1) = 121

        ContextualRules(159, 428, 0) = 83
        ContextualRules(159, 428, 1) = 117

        ContextualRules(159, 429, 0) = 121
        ContextualRules(159, 429, 1) = 78

        ContextualRules(159, 430, 0) = 101
        ContextualRules(159, 430, 1) = 89

        ContextualRules(159, 431, 0) = 112
        ContextualRules(159, 431, 1) = 82

        ContextualRules(159, 432, 0) = 192
        ContextualRules(159, 432, 1) = 117

        ContextualRules(159, 433, 0) = 192
        ContextualRules(159, 433, 1) = 117

        ' 434 ends the ascending run under 159, so (159, 435, 0) is not written, unlike (126, 435,
        ' 0).
        ContextualRules(159, 434, 0) = 110
        ContextualRules(159, 434, 1) = 162

        ContextualRules(159, 444, 0) = 114
        ContextualRules(159, 444, 1) = 117

        ' First index 160 has the same keys and pairs as 159. Only the position of the 453 write
        ' differs, and that does not change the stored values.
        ContextualRules(160, 404, 0) = 115
        ContextualRules(160, 404, 1) = 82

        ContextualRules(160, 405, 0) = 97
        ContextualRules(160, 405, 1) = 117

        ContextualRules(160, 406, 0) = 69
        ContextualRules(160, 406, 1) = 89

        ContextualRules(160, 407, 0) = 107
        ContextualRules(160, 407, 1) = 121

        ContextualRules(160, 408, 0) = 72
        ContextualRules(160, 408, 1) = 111

        ContextualRules(160, 409, 0) = 192
        ContextualRules(160, 409, 1) = 85

        ContextualRules(160, 410, 0) = 85
        ContextualRules(160, 410, 1) = 192

        ContextualRules(160, 411, 0) = 82
        ContextualRules(160, 411, 1) = 192

        ContextualRules(160, 412, 0) = 200
        ContextualRules(160, 412, 1) = 82

        ContextualRules(160, 413, 0) = 72
        ContextualRules(160, 413, 1) = 89

        ContextualRules(160, 414, 0) = 79
        ContextualRules(160, 414, 1) = 78

        ContextualRules(160, 415, 0) = 113
        ContextualRules(160, 415, 1) = 82

        ContextualRules(160, 416, 0) = 100
        ContextualRules(160, 416, 1) = 82

        ContextualRules(160, 417, 0) = 104
        ContextualRules(160, 417, 1) = 89

        ContextualRules(160, 418, 0) = 113
        ContextualRules(160, 418, 1) = 121

        ContextualRules(160, 419, 0) = 111
        ContextualRules(160, 419, 1) = 78

        ContextualRules(160, 420, 0) = 110
        ContextualRules(160, 420, 1) = 121

        ContextualRules(160, 421, 0) = 121
        ContextualRules(160, 421, 1) = 72

        ContextualRules(160, 422, 0) = 114
        ContextualRules(160, 422, 1) = 85

        ContextualRules(160, 423, 0) = 107
        ContextualRules(160, 423, 1) = 82

        ContextualRules(160, 424, 0) = 121
        ContextualRules(160, 424, 1) = 205

        ContextualRules(160, 425, 0) = 89
        ContextualRules(160, 425, 1) = 205

        ContextualRules(160, 426, 0) = 101
        ContextualRules(160, 426, 1) = 121

        ContextualRules(160, 427, 0) = 100
        ContextualRules(160, 427, 1) = 121

        ContextualRules(160, 428, 0) = 83
        ContextualRules(160, 428, 1) = 117

        ContextualRules(160, 429, 0) = 121
        ContextualRules(160, 429, 1) = 78

        ContextualRules(160, 430, 0) = 101
        ContextualRules(160, 430, 1) = 89

        ContextualRules(160, 431, 0) = 112
        ContextualRules(160, 431, 1) = 82

        ContextualRules(160, 432, 0) = 192
        ContextualRules(160, 432, 1) = 117

        ContextualRules(160, 433, 0) = 192
        ContextualRules(160, 433, 1) = 117

        ContextualRules(160, 434, 0) = 110
        ContextualRules(160, 434, 1) = 162

        ContextualRules(160, 444, 0) = 114
        ContextualRules(160, 444, 1) = 117

        ' (160, 453, 1) reads 710 after the call, the same as under 159.
        ContextualRules(160, 453, 0) = 89
        ContextualRules(160, 453, 1) = 710

        ' First index 161 carries the eight distinct keys of the 127 block, with the same pairs.
        ContextualRules(161, 405, 0) = 97
        ' Row 161 lacks 444, which 128 adds, so (161, 444, 0) keeps its prior value.
        ContextualRules(161, 405, 1) = 117

        ContextualRules(161, 426, 0) = 101
        ContextualRules(161, 426, 1) = 121

        ContextualRules(161, 447, 0) = 69
        ContextualRules(161, 447, 1) = 119

        ContextualRules(161, 448, 0) = 105
        ContextualRules(161, 448, 1) = 101

        ContextualRules(161, 449, 0) = 101
        ContextualRules(161, 449, 1) = 73

        ContextualRules(161, 450, 0) = 97
        ContextualRules(161, 450, 1) = 85

        ContextualRules(161, 451, 0) = 69
        ContextualRules(161, 451, 1) = 89

        ' After the call, (161, 452, 0) reads 69 and (161, 452, 1) reads 79.
        ContextualRules(161, 452, 0) = 69
        ContextualRules(161, 452, 1) = 79

        ' First index 162 repeats the 159 block pair for pair. It is the highest first index
        ' written here.
        ContextualRules(162, 453, 0) = 89
        ' Rows 159, 160 and 162 each hold 33 keys, 99 keys or 198 cells in all.
        ContextualRules(162, 453, 1) = 710

        ContextualRules(162, 404, 0) = 115
        ContextualRules(162, 404, 1) = 82

        ContextualRules(162, 405, 0) = 97
        ContextualRules(162, 405, 1) = 117

        ContextualRules(162, 406, 0) = 69
        ContextualRules(162, 406, 1) = 89

        ContextualRules(162, 407, 0) = 107
        ContextualRules(162, 407, 1) = 121

        ContextualRules(162, 408, 0) = 72
        ContextualRules(162, 408, 1) = 111

        ContextualRules(162, 409, 0) = 192
        ContextualRules(162, 409, 1) = 85

        ContextualRules(162, 410, 0) = 85
        ContextualRules(162, 410, 1) = 192

        ContextualRules(162, 411, 0) = 82
        ContextualRules(162, 411, 1) = 192

        ContextualRules(162, 412, 0) = 200
        ContextualRules(162, 412, 1) = 82

        ContextualRules(162, 413, 0) = 72
        ContextualRules(162, 413, 1) = 89

        ContextualRules(162, 414, 0) = 79
        ContextualRules(162, 414, 1) = 78

        ContextualRules(162, 415, 0) = 113
        ContextualRules(162, 415, 1) = 82

        ContextualRules(162, 416, 0) = 100
        ContextualRules(162, 416, 1) = 82

        ContextualRules(162, 417, 0) = 104
        ContextualRules(162, 417, 1) = 89

        ContextualRules(162, 418, 0) = 113
        ContextualRules(162, 418, 1) = 121

        ContextualRules(162, 419, 0) = 111
        ContextualRules(162, 419, 1) = 78

        ContextualRules(162, 420, 0) = 110
        ContextualRules(162, 420, 1) = 121

        ContextualRules(162, 421, 0) = 121
        ContextualRules(162, 421, 1) = 72

        ContextualRules(162, 422, 0) = 114
        ContextualRules(162, 422, 1) = 85

        ContextualRules(162, 423, 0) = 107
        ContextualRules(162, 423, 1) = 82

        ContextualRules(162, 424, 0) = 121
        ContextualRules(162, 424, 1) = 205

        ContextualRules(162, 425, 0) = 89
        ContextualRules(162, 425, 1) = 205

        ContextualRules(162, 426, 0) = 101
        ContextualRules(162, 426, 1) = 121

        ContextualRules(162, 427, 0) = 100
        ContextualRules(162, 427, 1) = 121

        ContextualRules(162, 428, 0) = 83
        ContextualRules(162, 428, 1) = 117

        ContextualRules(162, 429, 0) = 121
        ContextualRules(162, 429, 1) = 78

        ContextualRules(162, 430, 0) = 101
        ContextualRules(162, 430, 1) = 89

        ContextualRules(162, 431, 0) = 112
        ContextualRules(162, 431, 1) = 82

        ContextualRules(162, 432, 0) = 192
        ContextualRules(162, 432, 1) = 117

        ContextualRules(162, 433, 0) = 192
        ContextualRules(162, 433, 1) = 117

        ContextualRules(162, 434, 0) = 110
        ContextualRules(162, 434, 1) = 162

        ContextualRules(162, 444, 0) = 114
        ' This is the last write. No later statement touches (162, 444), so it holds (114, 117)
        ' when the sub returns.
        ContextualRules(162, 444, 1) = 117
    End Sub
End Module
