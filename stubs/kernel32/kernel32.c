/* Stand-in for the two kernel32 calls clsGlobal makes (GetLocaleInfoA, SetLocaleInfoA), which
   Mono cannot find on this system. It keeps the values it is set, per item, for the life of the
   process, and answers "." (decimal) and "," (thousands) before any is set. Mapped to "kernel32"
   by the <dllmap> in the program's config. */
#include <string.h>

static char valores[64][100];
static int usados[64];

int GetLocaleInfoA(int locale, int tipo, char *dato, int largo)
{
    const char *v = usados[tipo & 63] ? valores[tipo & 63] : (tipo == 14 ? "." : tipo == 22 ? "," : "");
    int n = (int)strlen(v);
    if (dato == 0 || largo <= n) return 0;
    memcpy(dato, v, n + 1);
    return n + 1;
}

int SetLocaleInfoA(int locale, int tipo, const char *dato)
{
    strncpy(valores[tipo & 63], dato ? dato : "", 99);
    usados[tipo & 63] = 1;
    return 1;
}
