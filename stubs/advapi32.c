/*
 * Stand-in for the two Windows calls that credsModule declares, LogonUser (advapi32.dll) and
 * CloseHandle (kernel32.dll), which this machine can't have. Built as libadvapi32.so beside the
 * program; App.config maps kernel32.dll to it off Windows. LogonUser checks the user name and
 * password against this machine's local accounts through PAM and writes a nonzero token on
 * success, 0 otherwise; the domain, logon type and provider are not used. Mono passes the
 * strings as UTF-8.
 */
#include <security/pam_appl.h>
#include <stdint.h>
#include <stdlib.h>
#include <string.h>

/* Answers each of PAM's prompts with the password. */
static int answer(int count, const struct pam_message **messages, struct pam_response **responses, void *password)
{
    struct pam_response *r = calloc(count, sizeof *r);
    if (r == NULL)
        return PAM_BUF_ERR;
    for (int i = 0; i < count; i++)
        if (messages[i]->msg_style == PAM_PROMPT_ECHO_OFF || messages[i]->msg_style == PAM_PROMPT_ECHO_ON)
            r[i].resp = strdup(password);
    *responses = r;
    return PAM_SUCCESS;
}

/* Replaces the login stack's delay after a wrong password. */
static void no_delay(int status, unsigned int delay, void *data)
{
}

static intptr_t last_token;

int LogonUser(const char *user, const char *domain, const char *password, int type, int provider, intptr_t *token)
{
    struct pam_conv conversation = { answer, (void *)(password ? password : "") };
    pam_handle_t *pam;
    int rc;

    *token = 0;
    if (pam_start("login", user, &conversation, &pam) != PAM_SUCCESS)
        return 0;
    pam_set_item(pam, PAM_FAIL_DELAY, (const void *)no_delay);
    rc = pam_authenticate(pam, 0);
    if (rc == PAM_SUCCESS)
        rc = pam_acct_mgmt(pam, 0);
    pam_end(pam, rc);
    if (rc != PAM_SUCCESS)
        return 0;
    *token = ++last_token;
    return 1;
}

int CloseHandle(intptr_t handle)
{
    return handle != 0;
}
