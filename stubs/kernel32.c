/* Stand-in for kernel32's GetLogicalDrives, built as libkernel32.so: one bit for each drive letter
   in $systemroot/volumes (lines "Volume{guid} E:"), bit 0 for A: up to bit 25 for Z:. */
#include <stdio.h>
#include <stdlib.h>

long GetLogicalDrives(void)
{
    char ruta[4096], linea[512], volumen[256], letra[256];
    long discos = 0;
    const char *raiz = getenv("systemroot");
    FILE *f;
    if (raiz == NULL)
        return 0;
    snprintf(ruta, sizeof ruta, "%s/volumes", raiz);
    f = fopen(ruta, "r");
    if (f == NULL)
        return 0;
    while (fgets(linea, sizeof linea, f) != NULL)
        if (sscanf(linea, "%255s %255s", volumen, letra) == 2 && letra[0] >= 'A' && letra[0] <= 'Z')
            discos |= 1L << (letra[0] - 'A');
    fclose(f);
    return discos;
}
