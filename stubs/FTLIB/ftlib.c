/*
 * Stand-in for the operator terminal's FTLIB.dll, the driver of a device that is not to be had
 * here. It keeps the terminal's state (a display of 2 lines of 40 characters with 20 columns shown,
 * its cursor, its special characters and its modes), applies each call of src/FTLIB.vb to it, and
 * writes one line a call: the call, what the display shows and what the call changed. The line
 * goes to standard output, or is appended to the file that FTLIB_LOG names.
 *
 * Build: gcc -shared -fPIC -o libFTLIB.so ftlib.c (Mono finds Lib "FTLIB.dll" as libFTLIB.so).
 */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

#define LINES 2
#define MEMORY 40
#define SHOWN 20
#define SPECIALS 8

enum { DISPLAY, CURSOR, PISCANTE, INCREMENTA_CURSOR_MODE, INCREMENTA_MENSAGEM_MODE, TEC_EXTERNO_MODE,
       LCMB_MODE, VARREDURA_MODE, CHAVE_OPERADOR_MODE, ECO_NORMAL_MODE, ECO_SENHA_MODE, MODES };

static const char *mode_name[MODES] = { "c_display", "c_cursor", "piscante", "incrementa_cursor",
    "incrementa_mensagem", "tec_externo", "lcmb", "varredura", "chave_operador", "eco_normal",
    "eco_senha" };

/* The modes as the form's option groups show them at start. */
static const int mode_start[MODES] = { 1, 1, 1, 1, 0, 0, 1, 1, 0, 0, 0 };

static struct {
    unsigned char memory[LINES * MEMORY];
    int cursor;  /* place in memory: (line - 1) * MEMORY + column - 1 */
    int offset;  /* first memory column shown */
    int mode[MODES];
    int special[SPECIALS][8];
} terminal;

static void power_on(void) __attribute__((constructor));

static void power_on(void)
{
    memset(&terminal, 0, sizeof terminal);
    memset(terminal.memory, ' ', sizeof terminal.memory);
    memcpy(terminal.mode, mode_start, sizeof mode_start);
}

static void report(const char *extra, const char *call, ...)
{
    const char *path = getenv("FTLIB_LOG");
    FILE *out = path ? fopen(path, "a") : NULL;
    FILE *to = out ? out : stdout;
    va_list args;
    int line, column;

    va_start(args, call);
    vfprintf(to, call, args);
    va_end(args);
    for (line = 0; line < LINES; line++) {
        fprintf(to, " %d:\"", line + 1);
        for (column = 0; column < SHOWN; column++) {
            unsigned char c = terminal.memory[line * MEMORY + (terminal.offset + column) % MEMORY];
            if (!terminal.mode[DISPLAY])
                fputc(' ', to);
            else if (c < SPECIALS)
                fprintf(to, "\\%d", c);
            else
                fputc(c, to);
        }
        fputc('"', to);
    }
    fprintf(to, " cursor=%d,%d", terminal.cursor / MEMORY + 1, terminal.cursor % MEMORY + 1);
    if (extra && *extra)
        fprintf(to, " %s", extra);
    fputc('\n', to);
    if (out)
        fclose(out);
    else
        fflush(stdout);
}

static void step(int places)
{
    terminal.cursor = (terminal.cursor + places + LINES * MEMORY) % (LINES * MEMORY);
}

static void put(unsigned char c)
{
    terminal.memory[terminal.cursor] = c;
    step(terminal.mode[INCREMENTA_CURSOR_MODE] ? 1 : -1);
}

/* Line and column count from 1; line 0 and column 0 leave the cursor where it is. */
static int go_to(int line, int column)
{
    if (line == 0 && column == 0)
        return 0;
    if (line < 1 || line > LINES || column < 1 || column > MEMORY)
        return -1;
    terminal.cursor = (line - 1) * MEMORY + column - 1;
    return 0;
}

static int set_mode(int mode, int value, const char *call, ...)
{
    char text[256], extra[64];
    va_list args;

    terminal.mode[mode] = value != 0;
    va_start(args, call);
    vsnprintf(text, sizeof text, call, args);
    va_end(args);
    snprintf(extra, sizeof extra, "%s=%d", mode_name[mode], terminal.mode[mode]);
    report(extra, "%s", text);
    return 0;
}

int CLD(void)
{
    memset(terminal.memory, ' ', sizeof terminal.memory);
    terminal.cursor = 0;
    report(NULL, "CLD()");
    return 0;
}

int DISP(int linha, int coluna, const char *mstr)
{
    int ret = go_to(linha, coluna);
    const char *c;

    for (c = mstr; ret == 0 && *c; c++)
        put((unsigned char)*c);
    report(NULL, "DISP(%d, %d, \"%s\")", linha, coluna, mstr);
    return ret;
}

int DISP_CHAR(int linha, int coluna, unsigned char c)
{
    int ret = go_to(linha, coluna);

    if (ret == 0)
        put(c);
    report(NULL, "DISP_CHAR(%d, %d, %d)", linha, coluna, c);
    return ret;
}

int DISP_CENTER(int linha, const char *mstr)
{
    int length = (int)strlen(mstr);
    int ret = go_to(linha, 1);
    const char *c;

    if (ret == 0 && length <= SHOWN) {
        terminal.cursor += (terminal.offset + (SHOWN - length) / 2) % MEMORY;
        for (c = mstr; *c; c++)
            put((unsigned char)*c);
    }
    report(NULL, "DISP_CENTER(%d, \"%s\")", linha, mstr);
    return ret;
}

int GOTOLC(int linha, int coluna)
{
    int ret = go_to(linha, coluna);

    report(NULL, "GOTOLC(%d, %d)", linha, coluna);
    return ret;
}

int LIMPA_LINHA(int nlinha)
{
    int ret = nlinha < 1 || nlinha > LINES ? -1 : 0;

    if (ret == 0)
        memset(terminal.memory + (nlinha - 1) * MEMORY, ' ', MEMORY);
    report(NULL, "LIMPA_LINHA(%d)", nlinha);
    return ret;
}

int BACK_SPACE(void)
{
    step(terminal.mode[INCREMENTA_CURSOR_MODE] ? -1 : 1);
    terminal.memory[terminal.cursor] = ' ';
    report(NULL, "BACK_SPACE()");
    return 0;
}

int CURSOR_INICIO(void)
{
    terminal.cursor = 0;
    report(NULL, "CURSOR_INICIO()");
    return 0;
}

int CURSOR_DIREITA(void)
{
    step(1);
    report(NULL, "CURSOR_DIREITA()");
    return 0;
}

int CURSOR_ESQUERDA(void)
{
    step(-1);
    report(NULL, "CURSOR_ESQUERDA()");
    return 0;
}

/* The text moves one place right: the shown columns start one place earlier. */
int MENSAGEM_DIREITA(void)
{
    terminal.offset = (terminal.offset + MEMORY - 1) % MEMORY;
    report(NULL, "MENSAGEM_DIREITA()");
    return 0;
}

int MENSAGEM_ESQUERDA(void)
{
    terminal.offset = (terminal.offset + 1) % MEMORY;
    report(NULL, "MENSAGEM_ESQUERDA()");
    return 0;
}

int SETA_CARACTER_ESPECIAL(int caracter, int *pt8)
{
    char extra[96] = "";
    int row, ret = caracter < 0 || caracter >= SPECIALS ? -1 : 0;

    if (ret == 0) {
        memcpy(terminal.special[caracter], pt8, sizeof terminal.special[caracter]);
        snprintf(extra, sizeof extra, "special %d =", caracter);
        for (row = 0; row < 8; row++)
            snprintf(extra + strlen(extra), sizeof extra - strlen(extra), " %d", terminal.special[caracter][row]);
    }
    report(extra, "SETA_CARACTER_ESPECIAL(%d, rows)", caracter);
    return ret;
}

int RESET(void)
{
    power_on();
    report(NULL, "RESET()");
    return 0;
}

int C_DISPLAY(int hd) { return set_mode(DISPLAY, hd, "C_DISPLAY(%d)", hd); }
int C_CURSOR(int hd) { return set_mode(CURSOR, hd, "C_CURSOR(%d)", hd); }
int CURSOR_PISCANTE(void) { return set_mode(PISCANTE, 1, "CURSOR_PISCANTE()"); }
void CURSOR_ESTATICO(void) { set_mode(PISCANTE, 0, "CURSOR_ESTATICO()"); }
int INCREMENTA_CURSOR(void) { return set_mode(INCREMENTA_CURSOR_MODE, 1, "INCREMENTA_CURSOR()"); }
int DECREMENTA_CURSOR(void) { return set_mode(INCREMENTA_CURSOR_MODE, 0, "DECREMENTA_CURSOR()"); }
int INCREMENTA_MENSAGEM(void) { return set_mode(INCREMENTA_MENSAGEM_MODE, 1, "INCREMENTA_MENSAGEM()"); }
int DECREMENTA_MENSAGEM(void) { return set_mode(INCREMENTA_MENSAGEM_MODE, 0, "DECREMENTA_MENSAGEM()"); }
int TEC_EXTERNO(int hd) { return set_mode(TEC_EXTERNO_MODE, hd, "TEC_EXTERNO(%d)", hd); }
int LCMB(int hd) { return set_mode(LCMB_MODE, hd, "LCMB(%d)", hd); }
int VARREDURA(int hd) { return set_mode(VARREDURA_MODE, hd, "VARREDURA(%d)", hd); }
int CHAVE_OPERADOR(int hd) { return set_mode(CHAVE_OPERADOR_MODE, hd, "CHAVE_OPERADOR(%d)", hd); }
int ECO_NORMAL(int onoff) { return set_mode(ECO_NORMAL_MODE, onoff, "ECO_NORMAL(%d)", onoff); }
int ECO_SENHA(int onoff) { return set_mode(ECO_SENHA_MODE, onoff, "ECO_SENHA(%d)", onoff); }
