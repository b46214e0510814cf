/* Stand-in for msvcrt's _controlfp, which FrmMain declares, for Mono, where
 * msvcrt can't be had: it keeps a control word of its own instead of the FPU's,
 * changes the bits in the mask and returns the new word. */
static unsigned int control_word = 0x9001F;

unsigned int _controlfp(unsigned int value, unsigned int mask) {
    control_word = (control_word & ~mask) | (value & mask);
    return control_word;
}
