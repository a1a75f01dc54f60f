/* Stand-in for SysInfo.dll of Windows: NFuseEncode and NFuseDecode, with which the session
 * dialogs and the device database encode user names and passwords. Each byte is chained with the
 * one before and written as two upper-case hex digits, so an encoded text survives the callers'
 * ToUpper; decode inverts encode. The callers' out buffer holds 134 bytes and is read up to its
 * first NUL: longer input is cut there. Both return the length written. */
#define OUT_SIZE 134

static int hexval(unsigned char c)
{
    if (c >= '0' && c <= '9')
        return c - '0';
    if (c >= 'A' && c <= 'F')
        return c - 'A' + 10;
    if (c >= 'a' && c <= 'f')
        return c - 'a' + 10;
    return -1;
}

int NFuseEncode(const unsigned char *in, int length, unsigned char *out)
{
    static const char digits[] = "0123456789ABCDEF";
    unsigned char chain = 0xA5;
    int n = 0;
    for (int i = 0; i < length && n + 2 < OUT_SIZE; i++) {
        chain = (unsigned char)(in[i] ^ chain);
        out[n++] = digits[chain >> 4];
        out[n++] = digits[chain & 15];
    }
    out[n] = 0;
    return n;
}

int NFuseDecode(const unsigned char *in, int length, unsigned char *out)
{
    unsigned char chain = 0xA5;
    int n = 0;
    for (int i = 0; i + 1 < length && n + 1 < OUT_SIZE; i += 2) {
        int high = hexval(in[i]), low = hexval(in[i + 1]);
        if (high < 0 || low < 0)
            break;
        unsigned char c = (unsigned char)(high << 4 | low);
        out[n++] = (unsigned char)(c ^ chain);
        chain = c;
    }
    out[n] = 0;
    return n;
}
