/* Stand-in for vbausbio.dll, the USB-IO board's driver DLL, which only runs on Windows with the board.
   Two ports that each keep the last byte written to them; only the two functions the program calls. */
static unsigned char ports[2];

int uio_out(int port, int outdat, int p3)
{
    ports[port] = (unsigned char)outdat;
    return 0;
}

int uio_inp(unsigned char *inpdat, int port, int p3)
{
    *inpdat = ports[port];
    return 0;
}
