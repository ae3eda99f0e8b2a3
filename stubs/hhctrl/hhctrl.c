/* Stand-in for hhctrl.ocx (HTML Help viewer, modHelpSystem.vb): writes the help file and topic asked for to standard error. */
#include <stdio.h>
#include <stdint.h>

int HtmlHelpA(int hwnd, const char *datei, int befehl, uintptr_t daten) {
    /* daten is a topic string or the Integer 0 (only the low 32 bits of an Integer are set) */
    fprintf(stderr, "HtmlHelp: %s %d %s\n", datei ? datei : "", befehl, (uint32_t)daten ? (const char *)daten : "");
    return 0;
}
