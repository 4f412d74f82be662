/*
 * Stand-in for the game's native cipher library (decrypt.dll), which cannot be had here.
 * It is NOT the game's cipher: files saved by this program open in this program, not in the game.
 * Both entry points transform the whole buffer in place and keep its length; _decrypt undoes
 * _encrypt. Each byte is mixed with a key stream that depends on its position.
 * Built by src/OFManager12.vbproj as libdecrypt.so, which Mono's DllImport("decrypt.dll") finds.
 */

static unsigned char key_at(unsigned int i)
{
    unsigned int k = i * 2654435761u + 0x9E3779B9u;
    return (unsigned char)(k >> 24);
}

void _encrypt(unsigned char *buffer, int length)
{
    for (int i = 0; i < length; i++)
        buffer[i] = (unsigned char)((buffer[i] ^ key_at(i)) + (unsigned char)i);
}

void _decrypt(unsigned char *buffer, int length)
{
    for (int i = 0; i < length; i++)
        buffer[i] = (unsigned char)((unsigned char)(buffer[i] - (unsigned char)i) ^ key_at(i));
}
