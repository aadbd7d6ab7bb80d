/* Stand-in for GetDiskSerial.dll, the native Windows library Form1.HDNBUL declares:
 *   Declare Sub SetLicenseKey Lib "GetDiskSerial.dll" (ByVal RegCode As String)
 *   Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveIndex As Byte) As String
 * Built by src/Kasif.vbproj with gcc as libGetDiskSerial.so and mapped by the <dllmap> in app.config.
 * GetSerialNumber(n) gives the serial number Linux reports for the n-th physical disk (the block devices of
 * /sys/block with a device behind them, in name order), or "" when there is none. The string is malloc'd:
 * Mono frees a returned char* itself. */
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

static char lisans_anahtari[256];

void SetLicenseKey(const char *RegCode)
{
    snprintf(lisans_anahtari, sizeof lisans_anahtari, "%s", RegCode ? RegCode : "");
}

static int isim_sirasi(const void *a, const void *b)
{
    return strcmp(*(char *const *)a, *(char *const *)b);
}

/* Reads a sysfs file; skip bytes of header (VPD page 80h: 4 bytes, length in byte 3). Trims blanks. */
static int oku(const char *yol, int vpd, char *cikti, size_t boyut)
{
    unsigned char tampon[512];
    FILE *f = fopen(yol, "rb");
    size_t n, bas = 0, son;
    if (!f) return 0;
    n = fread(tampon, 1, sizeof tampon, f);
    fclose(f);
    if (vpd) {
        if (n <= 4) return 0;
        bas = 4;
        if ((size_t)tampon[3] + 4 < n) n = (size_t)tampon[3] + 4;
    }
    while (bas < n && (tampon[bas] == ' ' || tampon[bas] == 0)) bas++;
    son = n;
    while (son > bas && (tampon[son - 1] == ' ' || tampon[son - 1] == '\n' || tampon[son - 1] == 0)) son--;
    if (son == bas) return 0;
    if (son - bas >= boyut) son = bas + boyut - 1;
    memcpy(cikti, tampon + bas, son - bas);
    cikti[son - bas] = 0;
    return 1;
}

char *GetSerialNumber(unsigned char DriveIndex)
{
    char *adlar[256], yol[512], seri[256] = "";
    int sayi = 0, i, sira = 0;
    struct dirent *g;
    struct stat st;
    DIR *d = opendir("/sys/block");
    if (d) {
        while ((g = readdir(d)) && sayi < 256)
            if (g->d_name[0] != '.') adlar[sayi++] = strdup(g->d_name);
        closedir(d);
    }
    qsort(adlar, sayi, sizeof adlar[0], isim_sirasi);
    for (i = 0; i < sayi; i++) {
        snprintf(yol, sizeof yol, "/sys/block/%s/device", adlar[i]);
        if (stat(yol, &st) != 0 || !S_ISDIR(st.st_mode)) continue;
        if (sira++ == DriveIndex) {
            snprintf(yol, sizeof yol, "/sys/block/%s/serial", adlar[i]);
            if (!oku(yol, 0, seri, sizeof seri)) {
                snprintf(yol, sizeof yol, "/sys/block/%s/device/serial", adlar[i]);
                if (!oku(yol, 0, seri, sizeof seri)) {
                    snprintf(yol, sizeof yol, "/sys/block/%s/device/vpd_pg80", adlar[i]);
                    oku(yol, 1, seri, sizeof seri);
                }
            }
        }
    }
    for (i = 0; i < sayi; i++) free(adlar[i]);
    return strdup(seri);
}
