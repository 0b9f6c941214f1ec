/*
 * Finds the remainder of a non-negative number divided by a positive one by repeated subtraction,
 * throwing on other input.
 */
using System;

namespace Samp05_5 {
    public class clsSamp0505 {
        public long flngMod(long vlngNum1, long vlngNum2) {
            if (vlngNum1 >= 0 && vlngNum2 > 0) {
                // 割る数のほうが大きければ、割られる数
                if (vlngNum1 < vlngNum2) {
                    return vlngNum1;
                }
                // 割られる数を割る数で繰り返し引いていって、余りを求める
                while (vlngNum1 >= vlngNum2) {
                    vlngNum1 -= vlngNum2;
                }
                // For 17 and 5 the loop goes 17, 12, 7, 2, so 2 is returned.
                return vlngNum1;
            } else {
                // A zero divisor must land here, since the loop would never end.
                throw new ArgumentException("パラメータエラー");
            }
        }
    }
}
