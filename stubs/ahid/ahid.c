/*
 * Stand-in for the grain tester and its USB HID library AHid.dll, which can't be had here.
 * Built by gcc into libAHid.so beside the program, it answers the tester protocol of DESIGN.md §3
 * from a state file (AHID_TESTER, default tester.bin: 65,536 bytes of EEPROM, then the factory
 * block) and a sensor file (AHID_DIAG, default tester.diag). The tester is plugged in while the
 * state file exists. Messages reach the program's window as the X11 ClientMessage that Mono's
 * PostMessage uses.
 */
#include <X11/Xlib.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <unistd.h>

#define AHID_OK 0
#define AHID_DEVICE_ATTACHED 1
#define AHID_DEVICE_REMOVED 2
#define AHID_NOT_LISTED 3
#define AHID_IO_ERROR 4
#define AHID_NOT_INITIALIZED 5
#define AHID_OTHER_ERROR 7

#define WM_DEVICECHANGE 0x219
#define AHID_DATARECEIVED 0x465
#define DBT_DEVICEARRIVAL 0x8000
#define DBT_DEVICEREMOVECOMPLETE 0x8004

#define REPORT 36
#define EEPROM 65536
#define FACTORY 10
#define QUEUE 256

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static Display *display;
static Window window;
static Atom post_atom;
static int started, present, diag_on, requested;
static unsigned char queue[QUEUE][REPORT];
static XErrorHandler program_errors;
static int queue_head, queue_count;

static const char *setting(const char *name, const char *fallback)
{
    const char *value = getenv(name);
    return value && *value ? value : fallback;
}

static const char *state_path(void) { return setting("AHID_TESTER", "tester.bin"); }

static int plugged(void) { return access(state_path(), F_OK) == 0; }

/* Reads (or writes) count bytes of the state file at offset; 0 when the file can't be used. */
static int state_io(long offset, unsigned char *data, size_t count, int write)
{
    FILE *file = fopen(state_path(), write ? "r+b" : "rb");
    if (!file)
        return 0;
    int ok = fseek(file, offset, SEEK_SET) == 0 &&
             (write ? fwrite(data, 1, count, file) : fread(data, 1, count, file)) == count;
    ok = (fclose(file) == 0) && ok;
    return ok;
}

/* A message to a window that is gone is dropped; other displays' errors go to the program's handler. */
static int error_handler(Display *from, XErrorEvent *error)
{
    return from == display ? 0 : program_errors ? program_errors(from, error) : 0;
}

/* Posts a message to the window; called with lock held. */
static void post(long message, long wparam)
{
    XEvent event;
    memset(&event, 0, sizeof event);
    event.xclient.type = ClientMessage;
    event.xclient.window = window;
    event.xclient.message_type = post_atom;
    event.xclient.format = 32;
    event.xclient.data.l[0] = (long)window;
    event.xclient.data.l[1] = message;
    event.xclient.data.l[2] = wparam;
    event.xclient.data.l[3] = 0;
    XSendEvent(display, window, False, 0, &event);
    XFlush(display);
}

/* Queues one report for the program; called with lock held. */
static void answer(const unsigned char *report)
{
    if (queue_count == QUEUE)
        return;
    memcpy(queue[(queue_head + queue_count) % QUEUE], report, REPORT);
    queue_count++;
    if (requested) {
        requested = 0;
        post(AHID_DATARECEIVED, 0);
    }
}

static void diagnostic_report(void)
{
    unsigned char report[REPORT] = {0};
    FILE *file = fopen(setting("AHID_DIAG", "tester.diag"), "r");
    int value;
    for (int i = 0; file && i < 25 && fscanf(file, "%d", &value) == 1; i++)
        report[i] = (unsigned char)value;
    if (file)
        fclose(file);
    report[35] = 8;
    answer(report);
}

/* Watches the state file every half second and sends diagnostic reports while they are on. */
static void *watch(void *unused)
{
    (void)unused;
    for (;;) {
        usleep(500000);
        pthread_mutex_lock(&lock);
        int now = plugged();
        if (now != present) {
            present = now;
            diag_on = 0;
            queue_count = 0;
            post(WM_DEVICECHANGE, now ? DBT_DEVICEARRIVAL : DBT_DEVICEREMOVECOMPLETE);
        } else if (present && diag_on) {
            diagnostic_report();
        }
        pthread_mutex_unlock(&lock);
    }
    return NULL;
}

int AHid_Init(void *wnd, unsigned char *key)
{
    (void)key;
    pthread_mutex_lock(&lock);
    int result = AHID_OK;
    if (!display && !(display = XOpenDisplay(NULL))) {
        result = AHID_OTHER_ERROR;
    } else {
        if (!started)
            program_errors = XSetErrorHandler(error_handler);
        post_atom = XInternAtom(display, "_SWF_PostMessageAtom", False);
        window = (Window)wnd;
        queue_count = 0;
        requested = 0;
        present = plugged();
        if (!started) {
            pthread_t thread;
            started = pthread_create(&thread, NULL, watch, NULL) == 0;
        }
    }
    pthread_mutex_unlock(&lock);
    return result;
}

int AHid_Register(void **intf, uint32_t vid, uint32_t pid, int32_t mi, uint8_t report_id,
                  uint8_t report_size, uint8_t report_type)
{
    (void)vid, (void)pid, (void)mi, (void)report_id, (void)report_size;
    if (!started)
        return AHID_NOT_INITIALIZED;
    *intf = (void *)(intptr_t)(report_type + 1);
    return AHID_OK;
}

int AHid_Find(void *intf)
{
    (void)intf;
    return plugged() ? AHID_OK : AHID_NOT_LISTED;
}

int AHid_Attached(void *intf, uint32_t wparam, uint32_t lparam)
{
    (void)intf, (void)lparam;
    if (wparam == DBT_DEVICEARRIVAL)
        return AHID_DEVICE_ATTACHED;
    if (wparam == DBT_DEVICEREMOVECOMPLETE)
        return AHID_DEVICE_REMOVED;
    return AHID_NOT_LISTED;
}

int AHid_Request(void *intf)
{
    (void)intf;
    pthread_mutex_lock(&lock);
    if (queue_count > 0)
        post(AHID_DATARECEIVED, 0);
    else
        requested = 1;
    pthread_mutex_unlock(&lock);
    return AHID_OK;
}

int AHid_Read(void *intf, unsigned char *buffer, uint32_t to_read, uint32_t *read)
{
    (void)intf;
    pthread_mutex_lock(&lock);
    *read = 0;
    if (queue_count > 0) {
        *read = to_read < REPORT ? to_read : REPORT;
        memcpy(buffer, queue[queue_head], *read);
        queue_head = (queue_head + 1) % QUEUE;
        queue_count--;
    }
    pthread_mutex_unlock(&lock);
    return *read ? AHID_OK : AHID_IO_ERROR;
}

/* Answers command 7 from the factory block and the EEPROM. */
static int info(unsigned char *report)
{
    unsigned char factory[FACTORY], grains[32], model[3], count;
    if (!state_io(EEPROM, factory, FACTORY, 0) || !state_io(65506, model, 3, 0))
        return 0;
    int total = 0;
    while (total < 50 && state_io(32L * total, grains, 32, 0) && grains[0] != 0)
        total++;
    if (!state_io(65499 + factory[8] - 1, &count, 1, 0))
        return 0;
    memcpy(report, factory, 3);          /* software model, version */
    memcpy(report + 3, model, 3);        /* grain model, version */
    memcpy(report + 6, factory + 3, 7);  /* serial, month, day, year, language, character set */
    report[13] = (unsigned char)total;
    report[14] = count;
    return 1;
}

int AHid_Write(void *intf, unsigned char *buffer, uint32_t to_write, uint32_t *written)
{
    (void)intf;
    unsigned char out[REPORT] = {0}, report[REPORT] = {0};
    memcpy(out, buffer, to_write < REPORT ? to_write : REPORT);
    *written = 0;
    pthread_mutex_lock(&lock);
    int ok = present;
    long address = out[34] * 256L + out[33];
    size_t count = out[32] < 32 ? out[32] : 32;
    if (address + count > EEPROM)
        count = EEPROM - address;
    report[35] = out[35];
    switch (ok ? out[35] : 0) {
    case 1:
        if ((ok = state_io(address, out, count, 1)))
            answer(out);
        break;
    case 2:
        if ((ok = state_io(address, report, count, 0)))
            answer(report);
        break;
    case 3:
        for (int k = 0; k < 50 && (ok = state_io(32L * k, report, 32, 0)) && report[0] != 0; k++)
            answer(report);
        break;
    case 4:
        if ((ok = state_io(33319, report, 32, 0)))
            answer(report);
        break;
    case 7:
        if ((ok = info(report)))
            answer(report);
        break;
    case 8:
        diag_on = out[32] == 0;
        break;
    }
    pthread_mutex_unlock(&lock);
    if (!ok)
        return AHID_IO_ERROR;
    *written = REPORT;
    return AHID_OK;
}
