/*
 * Stand-in for the rp2005.dll board driver, not the driver: no board is touched.
 * Boards are read from the text file named by RP2005_BOARDS at every call, one a line:
 *   serial,description,inputs
 * Characters 7-8 and 9-10 of the description are the input and output bit counts, and inputs
 * is 8 hex digits for input ports 0..3, port 0 in the high byte. Output ports are kept in
 * memory for the life of the process, 255 at first. Every call returns 0 on success.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define MAX_BOARDS 32

typedef struct {
    char serial[64];
    char desc[64];
    unsigned int inputs;
    int nin, nout;
} Board;

typedef struct {
    char serial[64];
    unsigned char out[8];
} Outputs;

static Board boards[MAX_BOARDS];
static int nboards;
static Outputs outputs[MAX_BOARDS];
static int noutputs;
static char handles[MAX_BOARDS][64];

static int ports(const char *desc, int at, int most)
{
    char field[3] = {0};
    if ((int)strlen(desc) > at)
        strncpy(field, desc + at, 2);
    return atoi(field) / 8 > most ? most : atoi(field) / 8;
}

static int load(void)
{
    const char *path = getenv("RP2005_BOARDS");
    FILE *f = path ? fopen(path, "r") : NULL;
    char line[256];
    if (!f)
        return -1;
    nboards = 0;
    while (nboards < MAX_BOARDS && fgets(line, sizeof line, f)) {
        Board *b = &boards[nboards];
        char *desc, *inputs;
        line[strcspn(line, "\r\n")] = 0;
        if (!(desc = strchr(line, ',')) || !(inputs = strchr(desc + 1, ',')))
            continue;
        *desc++ = 0;
        *inputs++ = 0;
        snprintf(b->serial, sizeof b->serial, "%s", line);
        snprintf(b->desc, sizeof b->desc, "%s", desc);
        b->inputs = (unsigned int)strtoul(inputs, NULL, 16);
        b->nin = ports(b->desc, 6, 4);
        b->nout = ports(b->desc, 8, 8);
        nboards++;
    }
    fclose(f);
    return 0;
}

static Board *find(const char *sn, char *errMsg)
{
    int i;
    if (load() == 0)
        for (i = 0; i < nboards; i++)
            if (strcmp(boards[i].serial, sn) == 0)
                return &boards[i];
    if (errMsg)
        sprintf(errMsg, "Board %.64s not found", sn);
    return NULL;
}

static int isopen(int hDIO)
{
    return hDIO >= 1 && hDIO <= MAX_BOARDS && handles[hDIO - 1][0];
}

static Board *byhandle(int hDIO, char *errMsg)
{
    if (!isopen(hDIO)) {
        sprintf(errMsg, "Invalid handle %d", hDIO);
        return NULL;
    }
    return find(handles[hDIO - 1], errMsg);
}

static unsigned char *out(const Board *b)
{
    int i;
    for (i = 0; i < noutputs; i++)
        if (strcmp(outputs[i].serial, b->serial) == 0)
            return outputs[i].out;
    if (noutputs == MAX_BOARDS)
        noutputs--;
    strcpy(outputs[noutputs].serial, b->serial);
    memset(outputs[noutputs].out, 255, 8);
    return outputs[noutputs++].out;
}

static int pack(const unsigned char *ports)
{
    return (int)((unsigned int)ports[0] << 24 | ports[1] << 16 | ports[2] << 8 | ports[3]);
}

static void unpack(const Board *b, int first, unsigned int word)
{
    unsigned char *o = out(b);
    int i;
    for (i = first; i < first + 4; i++)
        if (i < b->nout)
            o[i] = (unsigned char)(word >> (8 * (3 - i + first)));
}

int RP_ListDIO(int *NumDevices, char *SNList, char *DscList)
{
    int i;
    if (load() != 0)
        return 1;
    *NumDevices = nboards;
    SNList[0] = DscList[0] = 0;
    for (i = 0; i < nboards; i++) {
        snprintf(SNList + strlen(SNList), 513 - strlen(SNList), "%s%s", i ? "," : "", boards[i].serial);
        snprintf(DscList + strlen(DscList), 1025 - strlen(DscList), "%s%s", i ? "," : "", boards[i].desc);
    }
    return 0;
}

int RP_OpenDIO(const char *SN, int *hDIO)
{
    int i;
    if (!find(SN, NULL))
        return 1;
    for (i = 0; i < MAX_BOARDS; i++)
        if (!handles[i][0]) {
            snprintf(handles[i], sizeof handles[i], "%s", SN);
            *hDIO = i + 1;
            return 0;
        }
    return 2;
}

int RP_CloseDIO(int hDIO)
{
    if (!isopen(hDIO))
        return 1;
    handles[hDIO - 1][0] = 0;
    return 0;
}

int RP_ReadPort(int hDIO, unsigned char portNum, unsigned char *portData, char *errMsg)
{
    Board *b = byhandle(hDIO, errMsg);
    if (!b)
        return 1;
    if (portNum < 16 && portNum < b->nin)
        *portData = (unsigned char)(b->inputs >> (8 * (3 - portNum)));
    else if (portNum >= 16 && portNum - 16 < b->nout)
        *portData = out(b)[portNum - 16];
    else {
        sprintf(errMsg, "Port %d not on board %s", portNum, b->serial);
        return 2;
    }
    return 0;
}

int RP_WritePort(int hDIO, unsigned char portNum, unsigned char portData, char *errMsg)
{
    Board *b = byhandle(hDIO, errMsg);
    if (!b)
        return 1;
    if (portNum < 16 || portNum - 16 >= b->nout) {
        sprintf(errMsg, "Port %d not an output of board %s", portNum, b->serial);
        return 2;
    }
    out(b)[portNum - 16] = portData;
    return 0;
}

static int readall(Board *b, int *ulLP, int *ulHP)
{
    if (!b)
        return 1;
    *ulLP = (int)b->inputs;
    *ulHP = pack(out(b));
    return 0;
}

static int writeall(Board *b, int ulLP, int ulHP)
{
    if (!b)
        return 1;
    unpack(b, 0, (unsigned int)ulLP);
    unpack(b, 4, (unsigned int)ulHP);
    return 0;
}

int RP_ReadAll(int hDIO, int *ulLP, int *ulHP, char *errMsg)
{
    return readall(byhandle(hDIO, errMsg), ulLP, ulHP);
}

int RP_ReadAll_SN(const char *SN, int *ulLP, int *ulHP, char *errMsg)
{
    return readall(find(SN, errMsg), ulLP, ulHP);
}

int RP_WriteAll(int hDIO, int ulLP, int ulHP, char *errMsg)
{
    return writeall(byhandle(hDIO, errMsg), ulLP, ulHP);
}

int RP_WriteAll_SN(const char *SN, int ulLP, int ulHP, char *errMsg)
{
    return writeall(find(SN, errMsg), ulLP, ulHP);
}
