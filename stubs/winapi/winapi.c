/* Stand-in for the Windows DLLs user32 and kernel32, which can't be had off Windows. Built as
 * libuser32.so and libkernel32.so beside ActivityIndicator.exe, where Mono looks for them.
 * The keyboard is a device: this stand-in holds the three lock lights itself and prints each
 * change of a light on stderr. Drives are mount points, read from /proc/mounts. */
#include <stdio.h>
#include <string.h>
#include <sys/stat.h>
#include <sys/sysmacros.h>
#include <sys/statvfs.h>

#define VK_CAPITAL 0x14
#define VK_NUMLOCK 0x90
#define VK_SCROLL 0x91
#define KEYEVENTF_KEYUP 2

static int caps_light, num_light, scroll_light;

static int *light_of(int vk, const char **name)
{
    switch (vk) {
    case VK_CAPITAL: *name = "Caps Lock"; return &caps_light;
    case VK_NUMLOCK: *name = "Num Lock"; return &num_light;
    case VK_SCROLL: *name = "Scroll Lock"; return &scroll_light;
    }
    return NULL;
}

/* Bit 0 is the toggle state of a lock key; no key is ever held down. */
int GetKeyState(int vk)
{
    const char *name;
    int *light = light_of(vk, &name);
    return light ? *light : 0;
}

/* A key-down of a lock key toggles its light. */
void keybd_event(unsigned char vk, unsigned char scan, int flags, int extra)
{
    const char *name;
    int *light = light_of(vk, &name);
    (void)scan; (void)extra;
    if (!light || (flags & KEYEVENTF_KEYUP))
        return;
    *light = !*light;
    fprintf(stderr, "%s light %s\n", name, *light ? "on" : "off");
}

/* The text boxes under Mono are no Windows windows: there is nothing to send to. */
int SendMessageA(void *hwnd, int msg, int wparam, int lparam) { return 0; }
int SendMessageW(void *hwnd, int msg, int wparam, int lparam) { return 0; }

static const char *network_fs[] = { "nfs", "nfs4", "cifs", "smb3", "smbfs", "fuse.sshfs", "sshfs", "9p", "afs", NULL };
static const char *kernel_fs[] = { "proc", "sysfs", "cgroup", "cgroup2", "devpts", "mqueue", "securityfs", "debugfs",
    "tracefs", "pstore", "bpf", "configfs", "fusectl", "binfmt_misc", "hugetlbfs", "autofs", "efivarfs", "nsfs", NULL };

static int in_list(const char *fs, const char **list)
{
    for (; *list; list++)
        if (strcmp(fs, *list) == 0)
            return 1;
    return 0;
}

/* Removable: /sys/block/<disk>/removable is 1 for the disk that holds the block device. */
static int removable(const char *device)
{
    char path[512], line[8] = "";
    struct stat st;
    FILE *f;
    if (stat(device, &st) != 0 || !S_ISBLK(st.st_mode))
        return 0;
    snprintf(path, sizeof path, "/sys/dev/block/%u:%u/removable", major(st.st_rdev), minor(st.st_rdev));
    if (!(f = fopen(path, "r"))) {
        snprintf(path, sizeof path, "/sys/dev/block/%u:%u/../removable", major(st.st_rdev), minor(st.st_rdev));
        f = fopen(path, "r");
    }
    if (f) {
        if (!fgets(line, sizeof line, f))
            line[0] = 0;
        fclose(f);
    }
    return line[0] == '1';
}

/* 1 no mount point, 2 removable, 3 fixed, 4 network, 5 CD-ROM, 6 RAM disk, 0 unknown. */
int GetDriveTypeA(const char *root)
{
    char device[512], dir[512], fs[128], want[512];
    int type = 1;
    size_t n;
    FILE *mounts = fopen("/proc/mounts", "r");
    if (!root || !mounts)
        return 1;
    snprintf(want, sizeof want, "%s", root);
    n = strlen(want);
    while (n > 1 && want[n - 1] == '/')
        want[--n] = 0;
    while (fscanf(mounts, "%511s %511s %127s %*[^\n]", device, dir, fs) == 3) {
        if (strcmp(dir, want) != 0)
            continue;
        if (in_list(fs, network_fs))
            type = 4;
        else if (!strcmp(fs, "iso9660") || !strcmp(fs, "udf"))
            type = 5;
        else if (!strcmp(fs, "tmpfs") || !strcmp(fs, "ramfs"))
            type = 6;
        else if (in_list(fs, kernel_fs))
            type = 0;
        else if (device[0] == '/')
            type = removable(device) ? 2 : 3;
        else
            type = 0;
    }
    fclose(mounts);
    return type;
}

int GetDiskFreeSpaceExA(const char *dir, long long *avail, long long *total, long long *free_bytes)
{
    struct statvfs st;
    if (!dir || statvfs(dir, &st) != 0)
        return 0;
    *avail = (long long)st.f_bavail * st.f_frsize;
    *total = (long long)st.f_blocks * st.f_frsize;
    *free_bytes = (long long)st.f_bfree * st.f_frsize;
    return 1;
}
