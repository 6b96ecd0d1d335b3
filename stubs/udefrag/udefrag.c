/*
 * Stand-in for the udefrag engine (udefrag.dll) that udefrag_wrapper calls through
 * [DllImport("udefrag")]; built by gcc as libudefrag.so next to udefrag_wrapper.dll
 * (udefrag.targets, imported by udefrag_wrapper/udefragwrapper.csproj).
 * Only the three functions the wrapper imports exist.
 *
 * Which folder a job works over (the wrapper passes only path[0], and sets UD_IN_FILTER to the
 * whole path when the path is longer than 3 characters):
 *   1. UD_IN_FILTER, when set and not empty: that folder (or single file), e.g. "/tmp/x".
 *   2. else UDEFRAG_ROOT, when set and not empty: that folder. This is how a test or a run
 *      points a bare-volume path ("/", "C:", "C:\", any path of 3 characters or less) at a
 *      folder it made.
 *   3. else the letter '/' means "/"; any other letter is "volume not found".
 * So a path of 3 characters or less ("/ab") is taken as its letter; the wrapper's combined
 * form "[a;b]" is not split. The walk stays on the file system the folder is on and follows
 * no symlinks.
 *
 * Analysis (job 0): counts directories and regular files, asks the file system for each
 * file's extents (FIEMAP ioctl with FIEMAP_FLAG_SYNC, else FIBMAP, else 1 extent); a file is
 * fragmented when its extents are not physically contiguous, and "fragments" sums the
 * contiguous runs of the fragmented files; "compressed" counts files with an encoded extent.
 * Total and free space come from statvfs (free = f_bfree). Two walks: the first counts the
 * files (percentage stays 0), the second analyses them (percentage 0-100 by files);
 * clusters_to_process/processed_clusters are the files' allocated f_frsize blocks.
 * Defragmentation (job 1): the same analysis, then a pass over the fragmented files that
 * checks each one again and reports it; NO DATA IS MOVED (moved_clusters and total_moves stay
 * 0), so the job only reports what a defragmentation would have to do.
 * Both jobs run synchronously on the caller's thread, call the terminator and the progress
 * callback about every 50 ms, and end with one callback with completion_status 1 (done) or
 * 2 (stopped by the terminator), then return 0. An empty folder, or a job stopped before a
 * file was analysed, reports files = 0 (the wrapper's AnalyzeVolume then throws "Invalid
 * number of files found: 0").
 * Errors: validate/start_job return a negative code; get_error_description returns a
 * static text that the caller must not free.
 */
#define _GNU_SOURCE
#include <errno.h>
#include <fcntl.h>
#include <ftw.h>
#include <linux/fiemap.h>
#include <linux/fs.h>
#include <stddef.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/ioctl.h>
#include <sys/stat.h>
#include <sys/statvfs.h>
#include <time.h>
#include <unistd.h>

typedef struct {
    uint32_t files, directories, compressed, fragmented;
    uint64_t fragments, total_space, free_space, mft_size;
    int32_t current_operation;
    uint32_t pass_number;
    uint64_t clusters_to_process, processed_clusters;
    double percentage;
    int32_t completion_status;
    char *cluster_map;
    int32_t cluster_map_size;
    uint64_t moved_clusters, total_moves;
} udefrag_progress_info;
_Static_assert(sizeof(udefrag_progress_info) == 120, "layout");
_Static_assert(offsetof(udefrag_progress_info, current_operation) == 48, "layout");
_Static_assert(offsetof(udefrag_progress_info, percentage) == 72, "layout");
_Static_assert(offsetof(udefrag_progress_info, cluster_map) == 88, "layout");

typedef void (*udefrag_progress_callback)(udefrag_progress_info *pi, void *p);
typedef int (*udefrag_terminator)(void *p);

#define UDEFRAG_E_NOT_FOUND (-1)
#define UDEFRAG_E_NO_LETTER (-2)
#define UDEFRAG_E_WALK (-3)
#define UDEFRAG_E_JOB (-4)

/* One job at a time (the wrapper holds a lock), so the walk state is static. */
static char last_path[4096];
static int last_errno;
static udefrag_progress_info pi;
static udefrag_progress_callback job_cb;
static udefrag_terminator job_term;
static void *job_p;
static uint32_t total_files, done_files;
static uint64_t cluster_size;
static int aborted;
static struct timespec last_tick;
static char **frag_list;
static size_t frag_count, frag_cap;

/* Resolves the folder a job works over (see the top comment); NULL if none. */
static const char *job_folder(char letter)
{
    const char *p = getenv("UD_IN_FILTER");
    if (p && *p) return p;
    p = getenv("UDEFRAG_ROOT");
    if (p && *p) return p;
    if (letter == '/') return "/";
    return NULL;
}

static uint64_t clusters_of(const struct stat *st)
{
    return ((uint64_t)st->st_blocks * 512 + cluster_size - 1) / cluster_size;
}

/* Returns the number of physically contiguous runs of the file; sets *encoded for a compressed extent. */
static uint64_t file_runs(const char *path, int *encoded)
{
    uint64_t runs = 1;
    *encoded = 0;
    int fd = open(path, O_RDONLY | O_NOFOLLOW | O_NONBLOCK | O_NOCTTY);
    if (fd < 0) return 1;
    union { struct fiemap fm; char buf[sizeof(struct fiemap) + 256 * sizeof(struct fiemap_extent)]; } u;
    uint64_t start = 0, next_phys = 0;
    int have_prev = 0, ok = 0;
    runs = 0;
    for (;;) {
        memset(&u.fm, 0, sizeof u.fm);
        u.fm.fm_start = start;
        u.fm.fm_length = FIEMAP_MAX_OFFSET - start;
        u.fm.fm_flags = FIEMAP_FLAG_SYNC;
        u.fm.fm_extent_count = 256;
        if (ioctl(fd, FS_IOC_FIEMAP, &u.fm) < 0) break;
        ok = 1;
        if (u.fm.fm_mapped_extents == 0) break;
        int last = 0;
        for (uint32_t i = 0; i < u.fm.fm_mapped_extents; i++) {
            struct fiemap_extent *e = &u.fm.fm_extents[i];
            if (e->fe_flags & FIEMAP_EXTENT_ENCODED) *encoded = 1;
            if (!have_prev || e->fe_physical != next_phys) runs++;
            have_prev = 1;
            next_phys = e->fe_physical + e->fe_length;
            start = e->fe_logical + e->fe_length;
            if (e->fe_flags & FIEMAP_EXTENT_LAST) last = 1;
        }
        if (last) break;
    }
    if (!ok) {
        /* FIBMAP: block by block (needs CAP_SYS_RAWIO); else one extent. */
        struct stat st;
        int blk = 0;
        unsigned int bs = 0;
        if (fstat(fd, &st) == 0 && ioctl(fd, FIGETBSZ, &bs) == 0 && bs > 0 && ioctl(fd, FIBMAP, &blk) == 0) {
            uint64_t nblocks = ((uint64_t)st.st_size + bs - 1) / bs, prev = 0;
            for (uint64_t b = 0; b < nblocks && b < (1u << 20); b++) {
                blk = (int)b;
                if (ioctl(fd, FIBMAP, &blk) < 0) break;
                if (blk == 0) continue; /* hole */
                if (!have_prev || (uint64_t)blk != prev + 1) runs++;
                have_prev = 1;
                prev = (uint64_t)blk;
            }
        }
    }
    close(fd);
    return runs ? runs : 1;
}

/* Calls the terminator and the progress callback when 50 ms have passed (or when forced). */
static void tick(int force)
{
    struct timespec now;
    clock_gettime(CLOCK_MONOTONIC, &now);
    long ms = (now.tv_sec - last_tick.tv_sec) * 1000 + (now.tv_nsec - last_tick.tv_nsec) / 1000000;
    if (!force && ms < 50) return;
    last_tick = now;
    if (job_term && job_term(job_p)) aborted = 1;
    if (total_files) pi.percentage = done_files >= total_files ? 100.0 : 100.0 * done_files / total_files;
    if (job_cb) job_cb(&pi, job_p);
}

static int count_entry(const char *path, const struct stat *st, int type, struct FTW *f)
{
    (void)path; (void)f;
    if (type == FTW_F && S_ISREG(st->st_mode)) {
        total_files++;
        pi.clusters_to_process += clusters_of(st);
    }
    tick(0);
    return aborted;
}

static int analyse_entry(const char *path, const struct stat *st, int type, struct FTW *f)
{
    (void)f;
    if (type == FTW_D) pi.directories++;
    else if (type == FTW_F && S_ISREG(st->st_mode)) {
        int encoded;
        uint64_t runs = file_runs(path, &encoded);
        pi.files++;
        done_files++;
        if (encoded) pi.compressed++;
        if (runs > 1) {
            pi.fragmented++;
            pi.fragments += runs;
            if (frag_count == frag_cap) {
                frag_cap = frag_cap ? frag_cap * 2 : 64;
                frag_list = realloc(frag_list, frag_cap * sizeof *frag_list);
            }
            frag_list[frag_count++] = strdup(path);
        }
        pi.processed_clusters += clusters_of(st);
    }
    tick(0);
    return aborted;
}

int udefrag_validate_volume(char letter, int skip_removable)
{
    (void)skip_removable;
    const char *folder = job_folder(letter);
    struct stat st;
    if (!folder) {
        snprintf(last_path, sizeof last_path, "%c", letter);
        return UDEFRAG_E_NO_LETTER;
    }
    snprintf(last_path, sizeof last_path, "%s", folder);
    if (stat(folder, &st) != 0) {
        last_errno = errno;
        return UDEFRAG_E_NOT_FOUND;
    }
    return 0;
}

int udefrag_start_job(char letter, int job_type, int flags, int cluster_map_size,
                      udefrag_progress_callback cb, udefrag_terminator t, void *p)
{
    (void)flags; (void)cluster_map_size;
    const char *folder = job_folder(letter);
    int rc = udefrag_validate_volume(letter, 0);
    if (rc != 0) return rc;
    if (job_type != 0 && job_type != 1) return UDEFRAG_E_JOB;

    struct statvfs vfs;
    memset(&pi, 0, sizeof pi);
    job_cb = cb; job_term = t; job_p = p;
    total_files = done_files = 0;
    aborted = 0;
    frag_list = NULL; frag_count = frag_cap = 0;
    cluster_size = 4096;
    if (statvfs(folder, &vfs) == 0) {
        if (vfs.f_frsize) cluster_size = vfs.f_frsize;
        pi.total_space = (uint64_t)vfs.f_blocks * cluster_size;
        pi.free_space = (uint64_t)vfs.f_bfree * cluster_size;
    }
    pi.current_operation = 'A';
    pi.pass_number = 1;
    clock_gettime(CLOCK_MONOTONIC, &last_tick);
    tick(1);

    int walk = 0;
    if (!aborted) walk = nftw(folder, count_entry, 64, FTW_PHYS | FTW_MOUNT);
    if (!aborted && walk == 0) walk = nftw(folder, analyse_entry, 64, FTW_PHYS | FTW_MOUNT);
    if (walk < 0) {
        last_errno = errno;
        pi.completion_status = UDEFRAG_E_WALK;
    } else if (!aborted && job_type == 1) {
        /* The defrag pass: look at each fragmented file again; nothing is moved. */
        pi.current_operation = 'D';
        pi.pass_number = 2;
        total_files = (uint32_t)frag_count;
        done_files = 0;
        pi.percentage = 0;
        tick(1);
        for (size_t i = 0; i < frag_count && !aborted; i++) {
            int encoded;
            file_runs(frag_list[i], &encoded);
            done_files++;
            tick(0);
        }
    }
    for (size_t i = 0; i < frag_count; i++) free(frag_list[i]);
    free(frag_list);
    frag_list = NULL;

    if (pi.completion_status == 0) {
        pi.completion_status = aborted ? 2 : 1;
        if (!aborted) pi.percentage = 100.0;
    }
    job_term = NULL; /* the final callback only */
    tick(1);
    job_cb = NULL; job_p = NULL;
    return 0;
}

char *udefrag_get_error_description(int code)
{
    static char buf[4400];
    switch (code) {
    case 0: snprintf(buf, sizeof buf, "Success"); break;
    case UDEFRAG_E_NOT_FOUND:
        snprintf(buf, sizeof buf, "The volume or folder %s cannot be opened: %s", last_path, strerror(last_errno));
        break;
    case UDEFRAG_E_NO_LETTER:
        snprintf(buf, sizeof buf, "No folder is known for volume %s: (set UDEFRAG_ROOT)", last_path);
        break;
    case UDEFRAG_E_WALK:
        snprintf(buf, sizeof buf, "Walking %s failed: %s", last_path, strerror(last_errno));
        break;
    case UDEFRAG_E_JOB: snprintf(buf, sizeof buf, "This job type is not supported"); break;
    default: snprintf(buf, sizeof buf, "Unknown error %d", code); break;
    }
    return buf;
}
