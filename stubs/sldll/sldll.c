/* Stand-in for the bank card terminal's native library (sldll.dll, CardTrans): a plain device that
   approves every query ("00"), deduction ("01") and refund ("02") and answers in the fixed record layout
   that FrmLY_CYJS and FrmLY_MZBX read. Request (a byte array without terminator, 378 characters): code 2, amount in fen 12, POS serial 6,
   merchant 10, merchant name 10, terminal 15, operator 6, authorisation 8, card type 1, sequence 76,
   bank card 37, insurance serial 104, reserved fields. Reply: it fills the callers' 513-byte answer buffer
   (both pass Byte(512)) with spaces, no terminator, and writes in it: answer code 6
   ("000000" approved), message 40, then from position 47 the POS serial 6, amount 12, card number 19,
   time yyyyMMddHHmmss 14 and card type 1 (the 52 characters a refund hands back as its POS serial),
   then the insurance serial 104. Build: gcc -shared -fPIC -o libsldll.so sldll.c */
#include <stdio.h>
#include <string.h>
#include <time.h>

static int serial;

int CardTrans(const char *in, char *out)
{
    char code[3] = {0}, amount[13] = {0}, klx, yblsh[105] = {0}, stamp[15];
    const char *card = "6217000000000000001";
    time_t now = time(NULL);
    int ok;

    memcpy(code, in, 2);
    memcpy(amount, in + 2, 12);
    klx = in[69];
    memcpy(yblsh, in + 183, 104);
    if (!serial) serial = (int)(now % 900000);
    strftime(stamp, sizeof stamp, "%Y%m%d%H%M%S", localtime(&now));
    ok = !strcmp(code, "00") || !strcmp(code, "01") || !strcmp(code, "02");
    snprintf(out, 513, "%s%-40s%06d%12s%-19s%-14s%c%-104s", ok ? "000000" : "000099",
             ok ? "APPROVED" : "UNKNOWN TRANSACTION CODE", ++serial % 1000000, amount, card, stamp, klx, yblsh);
    memset(out + strlen(out), ' ', 513 - strlen(out));
    return ok ? 0 : -1;
}
