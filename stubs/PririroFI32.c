/* Stand-in for the printer maker's Windows DLL (PririroFI32.dll), the fiscal printer's device
   driver, which is not to be had here. It is a plain stand-in of the device, not a rebuilt one:
   the printer's state is the text file state.txt (key=value lines) in the folder named by the
   environment variable PRIRIRO_PRINTER, read at each call and written after it; with no such
   file the printer is switched off and every function answers 0. What the printer prints is
   appended to tape.txt in the same folder. The status of the last command (ACK or NAK, ST1,
   ST2) is kept in the state for RetornoImpresora. Strings come in as the caller's buffers, and
   an answer is written into them no further than their length, padded with spaces. */
#include <stdarg.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <time.h>

#define ACK 6
#define NAK 21
#define MAXK 1000

static char keys[MAXK][64], vals[MAXK][600];
static int nk;

static const char *file(const char *name)
{
    static char path[1024];
    const char *dir = getenv("PRIRIRO_PRINTER");
    snprintf(path, sizeof path, "%s/%s", dir ? dir : ".", name);
    return path;
}

static int load(void)
{
    char line[700];
    FILE *f = fopen(file("state.txt"), "r");
    nk = 0;
    if (!f)
        return 0;
    while (nk < MAXK && fgets(line, sizeof line, f)) {
        char *eq = strchr(line, '=');
        if (!eq)
            continue;
        *eq = 0;
        eq[1 + strcspn(eq + 1, "\r\n")] = 0;
        snprintf(keys[nk], sizeof keys[nk], "%s", line);
        snprintf(vals[nk], sizeof vals[nk], "%s", eq + 1);
        nk++;
    }
    fclose(f);
    return 1;
}

static const char *get(const char *k)
{
    for (int i = 0; i < nk; i++)
        if (!strcmp(keys[i], k))
            return vals[i];
    return "";
}

static void set(const char *k, const char *v)
{
    int i = 0;
    while (i < nk && strcmp(keys[i], k))
        i++;
    if (i == MAXK)
        return;
    if (i == nk)
        snprintf(keys[nk++], sizeof keys[0], "%s", k);
    snprintf(vals[i], sizeof vals[i], "%s", v);
}

static long num(const char *k) { return atol(get(k)); }

static void setnum(const char *k, long v)
{
    char b[32];
    snprintf(b, sizeof b, "%ld", v);
    set(k, b);
}

/* Keeps the status of the command and writes the state back. */
static int done(int ack, int st1, int st2)
{
    FILE *f = fopen(file("state.txt"), "w");
    setnum("ack", ack);
    setnum("st1", st1);
    setnum("st2", st2);
    if (f) {
        for (int i = 0; i < nk; i++)
            fprintf(f, "%s=%s\n", keys[i], vals[i]);
        fclose(f);
    }
    return 1;
}

static void print(const char *fmt, ...)
{
    va_list ap;
    FILE *f = fopen(file("tape.txt"), "a");
    if (!f)
        return;
    va_start(ap, fmt);
    vfprintf(f, fmt, ap);
    va_end(ap);
    fputc('\n', f);
    fclose(f);
}

/* Writes v into the caller's buffer of spaces, no further than its length. */
static void put(char *buf, const char *v)
{
    size_t n = strlen(buf), m = strlen(v);
    memcpy(buf, v, m < n ? m : n);
}

static struct tm *clock_now(void)
{
    time_t t = time(NULL) + num("reloj");
    return localtime(&t);
}

static const char *money(long cents)
{
    static char b[2][32];
    static int i;
    i = !i;
    snprintf(b[i], sizeof b[i], "%s%ld,%02ld", cents < 0 ? "-" : "", labs(cents) / 100, labs(cents) % 100);
    return b[i];
}

/* A record of the fiscal memory: date ddmmyy;receipts;cancelled;sales;cancelled amount. */
static void print_record(long z, const char *r)
{
    long c = 0, a = 0, v = 0, va = 0;
    char d[8] = "";
    sscanf(r, "%6[0-9];%ld;%ld;%ld;%ld", d, &c, &a, &v, &va);
    print("Z %04ld  %.2s/%.2s/%.2s  CUPONES %ld  ANULADOS %ld  VENTAS %s  ANULADO %s", z, d, d + 2, d + 4,
          c, a, money(v), money(va));
}

static void print_day(const char *title)
{
    char d[16];
    strftime(d, sizeof d, "%d/%m/%y %H:%M", clock_now());
    print("%s  %s", title, d);
    print("CUPONES %ld  ANULADOS %ld", num("cupones"), num("anulados"));
    print("VENTAS %s  ANULADO %s", money(num("ventas")), money(num("anulado")));
}

static long date_key(const char *ddmmyy) /* yymmdd, for comparing dates */
{
    int d = 0, m = 0, y = 0;
    sscanf(ddmmyy, "%2d%2d%2d", &d, &m, &y);
    return y * 10000L + m * 100 + d;
}

/* Whether the rate is among the programmed ones, kept as "16,00;8,00;". */
static int rate_programmed(const char *tasa)
{
    char list[600], t[64];
    snprintf(t, sizeof t, ";%s;", tasa);
    snprintf(list, sizeof list, ";%s", get("tasas"));
    return strstr(list, t) != NULL;
}

int Pririro_FI_VerificaImpresoraPrendida(void)
{
    return load() ? done(ACK, 0, 0) : 0;
}

int Pririro_FI_RetornoImpresora(int *ack, int *st1, int *st2)
{
    if (!load())
        return 0;
    *ack = (int)num("ack");
    *st1 = (int)num("st1");
    *st2 = (int)num("st2");
    return 1;
}

static int reply(char *buf, const char *key)
{
    if (!load())
        return 0;
    put(buf, get(key));
    return done(ACK, 0, 0);
}

int Pririro_FI_VersionFirmware(char *v) { return reply(v, "firmware"); }
int Pririro_FI_NumeroSerie(char *s) { return reply(s, "serial"); }
int Pririro_FI_NumeroSerieMFD(char *s) { return reply(s, "serial"); }

int Pririro_FI_MarcaModeloTipoImpresoraMFD(char *marca, char *modelo, char *tipo)
{
    if (!load())
        return 0;
    put(marca, get("marca"));
    put(modelo, get("modelo"));
    put(tipo, get("tipo"));
    return done(ACK, 0, 0);
}

int Pririro_FI_CGC_IE(char *rif, char *ie)
{
    if (!load())
        return 0;
    put(rif, get("rif"));
    put(ie, get("ie"));
    return done(ACK, 0, 0);
}

/* The header lines, each one followed by Chr(10). */
int Pririro_FI_ClichePropietario(char *cliche)
{
    char k[16], text[7000] = "";
    if (!load())
        return 0;
    for (int i = 1; i <= 11; i++) {
        snprintf(k, sizeof k, "cliche%d", i);
        strcat(strcat(text, get(k)), "\n");
    }
    put(cliche, text);
    return done(ACK, 0, 0);
}

int Pririro_FI_ProgramaRIF(const char *rif, const char *clave)
{
    if (!load())
        return 0;
    if (*get("rif"))
        return done(ACK, 0, 1); /* the RIF is programmed once only */
    set("rif", rif);
    set("clave", clave);
    print("PROGRAMACION RIF %s", rif);
    return done(ACK, 0, 0);
}

int Pririro_FI_ProgramaClichePropietario(const char *cliche)
{
    char k[16], line[600];
    const char *p = cliche;
    if (!load())
        return 0;
    for (int i = 1; i <= 11; i++) {
        size_t n = strcspn(p, "\n");
        snprintf(line, sizeof line, "%.*s", (int)n, p);
        line[strcspn(line, "\r")] = 0;
        snprintf(k, sizeof k, "cliche%d", i);
        set(k, line);
        p += n + (p[n] != 0);
    }
    return done(ACK, 0, 0);
}

int Pririro_FI_ProgramaParametro(const char *nombre, const char *valor)
{
    char k[64];
    if (!load())
        return 0;
    snprintf(k, sizeof k, "param.%s", nombre);
    set(k, valor);
    return done(ACK, 0, 0);
}

int Pririro_FI_ProgramaAlicuota(const char *tasa, int tipo)
{
    char list[600];
    (void)tipo;
    if (!load())
        return 0;
    if (!rate_programmed(tasa)) {
        snprintf(list, sizeof list, "%s%s;", get("tasas"), tasa);
        set("tasas", list);
    }
    return done(ACK, 0, 0);
}

int Pririro_FI_LimpiezaCMOS(void)
{
    static const char *day[] = {"tasas", "cupones", "anulados", "ventas", "anulado", "abierto", "subtotal"};
    if (!load())
        return 0;
    for (size_t i = 0; i < sizeof day / sizeof *day; i++)
        set(day[i], "");
    print("LIMPIEZA DE MEMORIA DE TRABAJO");
    return done(ACK, 0, 0);
}

int Pririro_FI_AbreComprobanteDeVentaEx(const char *rif, const char *nombre, const char *direccion)
{
    char k[16], d[16];
    if (!load())
        return 0;
    if (num("abierto"))
        return done(ACK, 2, 1);
    for (int i = 1; i <= 11; i++) {
        snprintf(k, sizeof k, "cliche%d", i);
        if (*get(k))
            print("%s", get(k));
    }
    print("RIF: %s", get("rif"));
    setnum("cupon", num("cupon") + 1);
    setnum("cupones", num("cupones") + 1);
    set("abierto", "1");
    set("subtotal", "0");
    strftime(d, sizeof d, "%d%m%y", clock_now());
    set("movimiento", d);
    strftime(d, sizeof d, "%d/%m/%y %H:%M", clock_now());
    print("FACTURA %06ld  %s", num("cupon"), d);
    print("RIF/C.I.: %s", rif);
    print("RAZON SOCIAL: %s", nombre);
    print("DIRECCION: %s", direccion);
    return done(ACK, 0, 0);
}

int Pririro_FI_VendeItem(const char *codigo, const char *descripcion, const char *alicuota,
                         const char *tipoCantidad, const char *cantidad, int decimales,
                         const char *valor, const char *tipoDescuento, const char *descuento)
{
    char q[32];
    long unit = atol(valor) * 100, total;
    (void)tipoCantidad, (void)tipoDescuento, (void)descuento;
    if (!load())
        return 0;
    if (!num("abierto"))
        return done(ACK, 0, 1);
    if (strcmp(alicuota, "II") && !rate_programmed(alicuota))
        return done(ACK, 0, 16); /* the rate is not programmed */
    for (int i = 0; i < decimales; i++)
        unit /= 10;
    snprintf(q, sizeof q, "%s", cantidad);
    if (strchr(q, ','))
        *strchr(q, ',') = '.';
    total = (long)(atof(q) * unit + 0.5);
    print("%s %s  %s x %s  (%s)", codigo, descripcion, cantidad, money(unit), alicuota);
    setnum("subtotal", num("subtotal") + total);
    setnum("ventas", num("ventas") + total);
    return done(ACK, 0, 0);
}

int Pririro_FI_IniciaCierreCupon(const char *recargoDescuento, const char *tipo, const char *valor)
{
    (void)recargoDescuento, (void)tipo, (void)valor;
    if (!load())
        return 0;
    if (!num("abierto"))
        return done(ACK, 0, 1);
    print("SUBTOTAL %s", money(num("subtotal")));
    return done(ACK, 0, 0);
}

int Pririro_FI_AnulaCupon(void)
{
    if (!load())
        return 0;
    if (!num("abierto"))
        return done(ACK, 0, 4); /* nothing to cancel */
    print("*** FACTURA %06ld ANULADA ***", num("cupon"));
    setnum("anulados", num("anulados") + 1);
    setnum("ventas", num("ventas") - num("subtotal"));
    setnum("anulado", num("anulado") + num("subtotal"));
    set("abierto", "0");
    return done(ACK, 0, 0);
}

int Pririro_FI_NumeroComprobanteFiscal(char *numero)
{
    char b[16];
    if (!load())
        return 0;
    snprintf(b, sizeof b, "%06ld", num("cupon"));
    put(numero, b);
    return done(ACK, 0, 0);
}

int Pririro_FI_LecturaX(void)
{
    if (!load())
        return 0;
    print_day("LECTURA X");
    return done(ACK, 0, 0);
}

int Pririro_FI_ReduccionZ(const char *fecha, const char *hora)
{
    char k[32], r[128], d[8];
    (void)fecha, (void)hora;
    if (!load())
        return 0;
    setnum("z", num("z") + 1);
    snprintf(k, sizeof k, "REDUCCION Z %04ld", num("z"));
    print_day(k);
    strftime(d, sizeof d, "%d%m%y", clock_now());
    snprintf(r, sizeof r, "%s;%ld;%ld;%ld;%ld", d, num("cupones"), num("anulados"), num("ventas"), num("anulado"));
    snprintf(k, sizeof k, "z%04ld", num("z"));
    set(k, r);
    set("movimiento", d);
    set("cupones", "0");
    set("anulados", "0");
    set("ventas", "0");
    set("anulado", "0");
    return done(ACK, 0, 0);
}

/* Prints the records of the fiscal memory whose number, or date when by_date, is in range. */
static int memory_reading(long from, long to, int by_date)
{
    char k[16];
    int found = 0;
    print("LECTURA DE MEMORIA FISCAL");
    for (long z = 1; z <= num("z"); z++) {
        snprintf(k, sizeof k, "z%04ld", z);
        long at = by_date ? date_key(get(k)) : z;
        if (at >= from && at <= to) {
            print_record(z, get(k));
            found = 1;
        }
    }
    if (!found)
        print("SIN REGISTROS");
    return done(ACK, 0, 0);
}

int Pririro_FI_LecturaMemoriaFiscalFecha(const char *inicio, const char *fin)
{
    int d1, m1, y1, d2, m2, y2;
    if (!load())
        return 0;
    if (sscanf(inicio, "%d/%d/%d", &d1, &m1, &y1) != 3 || sscanf(fin, "%d/%d/%d", &d2, &m2, &y2) != 3)
        return done(NAK, 0, 0);
    return memory_reading(y1 * 10000L + m1 * 100 + d1, y2 * 10000L + m2 * 100 + d2, 1);
}

int Pririro_FI_LecturaMemoriaFiscalReduccion(const char *inicio, const char *fin)
{
    if (!load())
        return 0;
    if (strlen(inicio) != 4 || strlen(fin) != 4 || strspn(inicio, "0123456789") != 4 || strspn(fin, "0123456789") != 4)
        return done(NAK, 0, 0);
    return memory_reading(atol(inicio), atol(fin), 0);
}

/* Writes the records of the fiscal memory from inicial to final to the file named as the last
   part of the output path, in the printer's folder. */
int Pririro_FI_FormatoDadosMFD(const char *descarga, const char *salida, const char *tipo, const char *stipo,
                               const char *inicial, const char *final, const char *param)
{
    const char *name = salida + strlen(salida);
    char k[16];
    FILE *f;
    (void)descarga, (void)tipo, (void)stipo, (void)param;
    if (!load())
        return 0;
    while (name > salida && name[-1] != '\\' && name[-1] != '/' && name[-1] != ':')
        name--;
    if (!(f = fopen(file(name), "w")))
        return done(ACK, 0, 1);
    for (long z = atol(inicial); z <= atol(final) && z <= num("z"); z++) {
        snprintf(k, sizeof k, "z%04ld", z);
        fprintf(f, "%04ld;%s\n", z, get(k));
    }
    fclose(f);
    return done(ACK, 0, 0);
}

/* Sets the printer's clock from DDMMYYhhmmss; the state keeps its offset from this machine's. */
int Pririro_FI_FechaHora(const char *fecha, int flag)
{
    struct tm t = {0};
    (void)flag;
    if (!load())
        return 0;
    if (strlen(fecha) != 12 || strspn(fecha, "0123456789") != 12)
        return done(NAK, 0, 0);
    sscanf(fecha, "%2d%2d%2d%2d%2d%2d", &t.tm_mday, &t.tm_mon, &t.tm_year, &t.tm_hour, &t.tm_min, &t.tm_sec);
    t.tm_mon -= 1;
    t.tm_year += 100;
    t.tm_isdst = -1;
    setnum("reloj", (long)(mktime(&t) - time(NULL)));
    return done(ACK, 0, 0);
}

int Pririro_FI_FechaHoraImpresora(char *fecha, char *hora)
{
    char b[8];
    if (!load())
        return 0;
    strftime(b, sizeof b, "%d%m%y", clock_now());
    put(fecha, b);
    strftime(b, sizeof b, "%H%M%S", clock_now());
    put(hora, b);
    return done(ACK, 0, 0);
}

int Pririro_FI_FechaMovimiento(char *fecha)
{
    if (!load())
        return 0;
    put(fecha, *get("movimiento") ? get("movimiento") : "000000");
    return done(ACK, 0, 0);
}
