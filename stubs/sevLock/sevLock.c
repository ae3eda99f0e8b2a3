/* Stand-in for sevLock.dll (licence library, modDialog.vb): a never-registered copy; starts, expiry and user data kept in $HOME/.sevLock/<AppID>.dat. */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <ctype.h>
#include <sys/stat.h>

static char datei[1024];              /* data file of the current AppID */
static int starts, expired, fehler;
static char *daten[10], *gespeichert[10];   /* user data: current / saved */

static char *kopie(const char *s) { return strdup(s ? s : ""); }

static void setze(char **ziel, const char *s) { free(*ziel); *ziel = kopie(s); }

static void schreiben(void) {
    FILE *f = fopen(datei, "w");
    if (!f) { fehler = 5; return; }
    fprintf(f, "count=%d\nexpired=%d\n", starts, expired);
    for (int i = 0; i < 10; i++) fprintf(f, "ud%d=%s\n", i, gespeichert[i] ? gespeichert[i] : "");
    fclose(f);
}

static void lesen(void) {
    char z[4096]; int i;
    starts = expired = 0;
    for (i = 0; i < 10; i++) setze(&gespeichert[i], "");
    FILE *f = fopen(datei, "r");
    if (f) {
        while (fgets(z, sizeof z, f)) {
            z[strcspn(z, "\r\n")] = 0;
            if (!strncmp(z, "count=", 6)) starts = atoi(z + 6);
            else if (!strncmp(z, "expired=", 8)) expired = atoi(z + 8);
            else if (sscanf(z, "ud%d=", &i) == 1 && i >= 0 && i < 10) setze(&gespeichert[i], strchr(z, '=') + 1);
        }
        fclose(f);
    }
    for (i = 0; i < 10; i++) setze(&daten[i], gespeichert[i]);
}

int Init(const char *user, const char *org, const char *key) { fehler = 0; return 0; }

char *VerifyDLL(void) { return kopie("XXX-XX-XXXXX"); }

int StartUp(const char *appid) {
    const char *home = getenv("HOME");
    char name[200]; size_t i;
    if (!appid || !*appid) { fehler = 3; return 0; }
    for (i = 0; appid[i] && i < sizeof name - 1; i++) name[i] = isalnum((unsigned char)appid[i]) ? appid[i] : '_';
    name[i] = 0;
    snprintf(datei, sizeof datei, "%s/.sevLock", home ? home : ".");
    mkdir(datei, 0700);
    snprintf(datei, sizeof datei, "%s/.sevLock/%s.dat", home ? home : ".", name);
    lesen();
    starts++;
    fehler = 0;
    schreiben();
    return 1;
}

int StartedCount(void) { return starts; }
int IsRegistered(void) { return 0; }
int HasExpired(void) { return expired; }
int SetExpired(int n) { expired = n; schreiben(); return fehler; }
int LastErrorCode(void) { return fehler; }
int CheckKey(const char *key) { return 0; }     /* 0 = key not valid */

char *GetUserData(int n) { return kopie(n >= 0 && n < 10 ? daten[n] : ""); }
int SetUserData(int n, const char *s) { if (n < 0 || n > 9) return 99; setze(&daten[n], s); return 0; }
int SaveUserData(void) { for (int i = 0; i < 10; i++) setze(&gespeichert[i], daten[i]); schreiben(); return fehler; }
void ReadUserData(void) { for (int i = 0; i < 10; i++) setze(&daten[i], gespeichert[i]); }

int RemoveData(int option) {
    if (*datei && remove(datei) != 0) return fehler = 11;
    starts = expired = 0;
    for (int i = 0; i < 10; i++) { setze(&daten[i], ""); setze(&gespeichert[i], ""); }
    return 0;
}

char *VolumeSerialNumber(const char *laufwerk) {
    char id[16] = "00000000", s[16];
    FILE *f = fopen("/etc/machine-id", "r");
    if (f) { if (!fgets(id, 9, f)) strcpy(id, "00000000"); fclose(f); }
    snprintf(s, sizeof s, "%.4s-%.4s", id, id + 4);
    for (char *p = s; *p; p++) *p = toupper((unsigned char)*p);
    return kopie(s);
}
