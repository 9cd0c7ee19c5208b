/*
 * Stand-in for ca100.dll, the Windows DLL of the CA100 serial adapter and its microterminals,
 * which can't be had here. Built by gcc into libca100.so beside Project1.exe.
 *
 * The port is the folder named by the environment variable CA100_PORT:
 *   LOCK    the port is open (made by StartCom, removed by the EndCom of the same program)
 *   nterm   the number of terminals the board serves
 *   N.in    lines that terminal N (0-based) sent, the first waiting line first
 *   N.out   lines sent to terminal N, what it shows
 *   erro    a line error waiting, as a number
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/stat.h>

static int port_open;

static const char *in_port(const char *name)
{
    static char path[4096];
    const char *port = getenv("CA100_PORT");
    snprintf(path, sizeof path, "%s/%s", port ? port : "", name);
    return path;
}

static const char *terminal_file(short terminal, const char *ending)
{
    char name[32];
    snprintf(name, sizeof name, "%d.%s", terminal, ending);
    return in_port(name);
}

/* The number in the port's file name, and whether there was one. */
static int read_number(const char *name, int *number)
{
    FILE *file = fopen(in_port(name), "r");
    int found;
    if (!file)
        return 0;
    found = fscanf(file, "%d", number) == 1;
    fclose(file);
    return found;
}

int StartCom(void)
{
    const char *port = getenv("CA100_PORT");
    struct stat info;
    FILE *lock;
    if (!port || stat(port, &info) != 0 || !S_ISDIR(info.st_mode))
        return 2;
    if (stat(in_port("LOCK"), &info) == 0)
        return 5;
    lock = fopen(in_port("LOCK"), "w");
    if (!lock)
        return 2;
    fclose(lock);
    port_open = 1;
    return 0;
}

/* Closes the port that this program opened; a port held by another stays as it is. */
int EndCom(void)
{
    if (port_open)
        remove(in_port("LOCK"));
    port_open = 0;
    return 0;
}

int NTerm(void)
{
    int count = 0;
    read_number("nterm", &count);
    return count;
}

/* Takes the first line waiting from the terminal into the text, never past its length. */
int ReadFromTerm(short terminal, char **text)
{
    const char *path = terminal_file(terminal, "in");
    FILE *file = fopen(path, "rb");
    char *waiting, *end;
    long size;
    size_t line, room = strlen(*text);
    if (!file)
        return 0;
    fseek(file, 0, SEEK_END);
    size = ftell(file);
    rewind(file);
    waiting = malloc(size + 1);
    size = fread(waiting, 1, size, file);
    fclose(file);
    waiting[size] = '\0';
    if (size == 0) {
        free(waiting);
        return 0;
    }
    end = strchr(waiting, '\n');
    line = end ? (size_t)(end - waiting) : (size_t)size;
    file = fopen(path, "wb");
    fputs(end ? end + 1 : "", file);
    fclose(file);
    if (line > 0 && waiting[line - 1] == '\r')
        line--;
    if (line > room)
        line = room;
    memcpy(*text, waiting, line);
    (*text)[line] = '\0';
    free(waiting);
    return (int)line;
}

/* Appends the text as a line to what the terminal shows. */
int SendToTerm(short terminal, char **text)
{
    FILE *file = fopen(terminal_file(terminal, "out"), "a");
    if (!file)
        return 0;
    fprintf(file, "%s\n", *text);
    fclose(file);
    return (int)strlen(*text);
}

/* A waiting line error, once; 0 when there is none. */
unsigned char CommError(void)
{
    int error = 0;
    if (read_number("erro", &error))
        remove(in_port("erro"));
    return (unsigned char)error;
}
