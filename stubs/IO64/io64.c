/*
 * Stand-in for IO64.dll, the InpOut port driver, together with the PC's keyboard controller and
 * the magnetic stripe reader behind it: a device that can't be had here. Only the entry points
 * that KeyboardComm calls, Inp32 and Out32, are given.
 *
 * The controller is always ready: the status port &H64 reads 0. The environment variable
 * IO64_READER_FILE names the file that holds the reader's settings memory. With it set, a reader
 * answers at the data port &H60: each byte written is answered with &HFA, except the read
 * command &H58, which is answered with &HA0 and, when sent again, with the reader's
 * identification &H90. SendB's frames (&H4B, then address high, middle and low and data high and
 * low, each as 48 + value) are written into the file, one byte at the frame's address. With it
 * unset, no reader is there and nothing is answered. With IO64_NO_CONTROLLER set, no keyboard
 * controller is there either: every port reads all ones (&HFF).
 */
#include <stdio.h>
#include <stdlib.h>

static unsigned char replies[8];
static int waiting;     /* replies not yet read from the data port */
static int asked;       /* read commands so far */
static int frame[6];
static int framed;      /* bytes of the current SendB frame so far */

static void answer(unsigned char reply)
{
    if (waiting < (int)sizeof replies)
        replies[waiting++] = reply;
}

static void store(const char *path, long address, int data)
{
    FILE *memory = fopen(path, "r+b");
    if (!memory)
        memory = fopen(path, "w+b");
    if (!memory)
        return;
    fseek(memory, address, SEEK_SET);
    fputc(data, memory);
    fclose(memory);
}

unsigned short Inp32(unsigned short port)
{
    unsigned char reply;
    int i;
    if (getenv("IO64_NO_CONTROLLER"))
        return 0xFF;
    if (port != 0x60 || waiting == 0)
        return 0;
    reply = replies[0];
    for (i = 1; i < waiting; i++)
        replies[i - 1] = replies[i];
    waiting--;
    return reply;
}

void Out32(unsigned short port, unsigned short data)
{
    const char *path = getenv("IO64_READER_FILE");
    if (port != 0x60 || !path)
        return;
    if (data == 0x58) {
        answer(asked++ % 2 ? 0x90 : 0xA0);
        return;
    }
    answer(0xFA);
    if (data == 0x4B) {
        framed = 1;
        return;
    }
    if (framed == 0)
        return;
    frame[framed++] = data - 48;
    if (framed == 6) {
        store(path, frame[1] * 256 + frame[2] * 16 + frame[3], frame[4] * 16 + frame[5]);
        framed = 0;
    }
}
