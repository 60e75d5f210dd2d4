/*
 * Stand-in for the pulse-motor board and its Windows driver TUSBKPMC.DLL: not the real driver
 * and no device. It answers, cdecl, the four entry points that the program calls, keeps each
 * board's limit-mode words and saves them in tusbkpmc.dat in the current folder, so that they
 * last between runs as on a powered board.
 * Build: gcc -shared -fPIC -o TUSBKPMC.DLL stubs/tusbkpmc.c
 */
#include <stdio.h>

#define BOARDS 16
#define STORE "tusbkpmc.dat"

static short limitmode[BOARDS][2];
static unsigned char opened[BOARDS];

static short check(short id, unsigned char ch)
{
    if (id < 0 || id >= BOARDS || !opened[id])
        return 7;
    if (ch > 1)
        return 8;
    return 0;
}

short TUSBK02PMC_Device_Open(short id)
{
    FILE *f;

    if (id < 0 || id >= BOARDS)
        return 1;
    f = fopen(STORE, "rb");
    if (f) {
        fread(limitmode, sizeof limitmode, 1, f);
        fclose(f);
    }
    opened[id] = 1;
    return 0;
}

void TUSBK02PMC_Device_Close(short id)
{
    if (id >= 0 && id < BOARDS)
        opened[id] = 0;
}

short TUSBK02PMC_Set_Limitmode(short id, unsigned char ch, short dat)
{
    FILE *f;
    short ret = check(id, ch);

    if (ret)
        return ret;
    limitmode[id][ch] = dat;
    f = fopen(STORE, "wb");
    if (f) {
        fwrite(limitmode, sizeof limitmode, 1, f);
        fclose(f);
    }
    return 0;
}

short TUSBK02PMC_Get_LimitStatus(short id, unsigned char ch, short *status)
{
    short ret = check(id, ch);

    if (ret)
        return ret;
    *status = limitmode[id][ch];
    return 0;
}
