/* Stand-in for GetDiskSerial.dll, a Windows DLL that reads a disk's serial number.
 * Built by gcc into libGetDiskSerial.so beside the program; Mono loads it for
 * Lib "GetDiskSerial.dll". The disks are those of /sys/block in name order, loop and RAM
 * devices left out, as in the System.Management stand-in. */
#include <dirent.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

/* The licence key is taken and kept nowhere: nothing here depends on it. */
void SetLicenseKey(char *key)
{
    (void)key;
}

static int is_disk(const struct dirent *e)
{
    return e->d_name[0] != '.' && strncmp(e->d_name, "loop", 4) != 0
        && strncmp(e->d_name, "ram", 3) != 0 && strncmp(e->d_name, "zram", 4) != 0;
}

/* The serial number of the disk at that index, malloc'd (the caller frees it); "" when unknown. */
char *GetSerialNumber(unsigned char index)
{
    static const char *files[] = { "device/serial", "serial", "device/wwid", "wwid" };
    struct dirent **disks;
    char path[512], serial[256] = "";
    int n = scandir("/sys/block", &disks, is_disk, alphasort);
    for (int i = 0; i < n; i++) {
        for (int f = 0; i == index && f < 4 && serial[0] == '\0'; f++) {
            snprintf(path, sizeof path, "/sys/block/%s/%s", disks[i]->d_name, files[f]);
            FILE *file = fopen(path, "r");
            if (file == NULL)
                continue;
            if (fgets(serial, sizeof serial, file) == NULL)
                serial[0] = '\0';
            fclose(file);
            size_t start = strspn(serial, " \t\n"), len = strlen(serial);
            while (len > start && strchr(" \t\n", serial[len - 1]) != NULL)
                len--;
            memmove(serial, serial + start, len - start);
            serial[len - start] = '\0';
        }
        free(disks[i]);
    }
    if (n >= 0)
        free(disks);
    return strdup(serial);
}
